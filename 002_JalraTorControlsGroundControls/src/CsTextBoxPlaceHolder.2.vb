Imports System.Drawing.Imaging
Imports JalraTor.AdditionalControlRoutines
Imports JalraTor.Font
Imports JalraTor.ImageTools
Imports JalraTor.Language.CSLanguageInit
Imports JalraTor.Shared.SharedStructure
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class CsTextBoxPlaceHolder : Inherits TextBox

#Region "Methoden"


  ''' <summary>
  ''' Setzen der Beschriftung entsprechend der aktuellen Sprache
  ''' </summary>
  Public Sub SetLanguage(ByVal setLabelDescription As Boolean)


    ' Sets the context-menu captions and tooltips first. Then, for the current
    ' PlaceHolderCharacter, it sets the caption in Tag and Text, the tooltip, and any link
    ' picture, status picture or rich-text area. Last comes the layout of the pictures. Each
    ' call reads every string from CSlanguage again, so the method can run again after a
    ' language change. The menu part does not depend on the kind, so even a kind with no Case
    ' below gets translated menus.
    contextMenuItemLabel.Text = CSlanguage.Menu_TextBoxPlaceHolder_ToLabel_1Normal
    ' Every menu item takes its caption from a _1Normal entry and its tooltip from the matching
    ' _3ToolTipNormal entry. A new menu item follows the same pair.
    contextMenuItemLabel.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_ToLabel_3ToolTipNormal
    contextMenuItemBorderStyle.Text = CSlanguage.Menu_TextBoxPlaceHolder_Frame_1Normal
    contextMenuItemBorderStyle.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Frame_3ToolTipNormal
    contextMenuItemBackGround.Text = CSlanguage.Menu_TextBoxPlaceHolder_BackColor_1Normal
    contextMenuItemBackGround.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_BackColor_3ToolTipNormal
    contextMenuItemBackColorSelect.Text = CSlanguage.Menu_TextBoxPlaceHolder_BackColorColorSelection_1Normal
    contextMenuItemBackColorSelect.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_BackColorColorSelection_3ToolTipNormal
    contextMenuItemBackColorBackGround.Text = CSlanguage.Menu_TextBoxPlaceHolder_BackColorColorLikeBackColor_1Normal
    contextMenuItemBackColorBackGround.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_BackColorColorLikeBackColor_3ToolTipNormal
    contextMenuItemForeGround.Text = CSlanguage.Menu_TextBoxPlaceHolder_ForeColor_1Normal
    contextMenuItemForeGround.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_ForeColor_3ToolTipNormal
    contextMenuItemForeColorSelect.Text = CSlanguage.Menu_TextBoxPlaceHolder_ForeColorColorSelection_1Normal
    contextMenuItemForeColorSelect.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_ForeColorColorSelection_3ToolTipNormal
    contextMenuItemForeColorForeGround.Text = CSlanguage.Menu_TextBoxPlaceHolder_ForeColorColorLikeForeColor_1Normal
    contextMenuItemForeColorForeGround.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_ForeColorColorLikeForeColor_3ToolTipNormal
    contextMenuItemFont.Text = CSlanguage.Menu_TextBoxPlaceHolder_Font_1Normal
    contextMenuItemFont.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Font_3ToolTipNormal
    contextMenuItemAlign.Text = CSlanguage.Menu_TextBoxPlaceHolder_Align_1Normal
    contextMenuItemAlign.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Align_3ToolTipNormal
    contextMenuItemAlignLeft.Text = CSlanguage.Menu_TextBoxPlaceHolder_AlignLeft_1Normal
    contextMenuItemAlignLeft.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_AlignLeft_3ToolTipNormal
    contextMenuItemAlignCenter.Text = CSlanguage.Menu_TextBoxPlaceHolder_AlignCenter_1Normal
    contextMenuItemAlignCenter.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_AlignCenter_3ToolTipNormal
    contextMenuItemAlignRight.Text = CSlanguage.Menu_TextBoxPlaceHolder_AlignRight_1Normal
    contextMenuItemAlignRight.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_AlignRight_3ToolTipNormal
    contextMenuItemMoveable.Text = CSlanguage.Menu_TextBoxPlaceHolder_Moveable_1Normal
    contextMenuItemMoveable.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Moveable_3ToolTipNormal
    contextMenuItemSizeable.Text = CSlanguage.Menu_TextBoxPlaceHolder_Sizeable_1Normal
    contextMenuItemSizeable.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Sizeable_3ToolTipNormal
    contextMenuItemDelete.Text = CSlanguage.Menu_TextBoxPlaceHolder_Delete_1Normal
    contextMenuItemDelete.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Delete_3ToolTipNormal


    ' Each Case stores the caption in Tag and passes the tooltip text to MeToolTip. SetToolTip
    ' replaces any earlier text for the same control, so repeated calls do not stack tooltips. A
    ' kind that is not listed keeps its previous Tag and tooltip.
    Select Case Me.PlaceHolderCharacter

      'Allgemein
      Case enumPlaceHolderCharacter.Label_1Normal
        ' Only this kind honours setLabelDescription. With False, Tag keeps its current value,
        ' so a caption already stored on a plain label survives a language change. Every other
        ' kind overwrites Tag on each call. The label text comes from a txt_ entry used as a
        ' plain string, while its tooltip comes from a Text_ entry.
        If setLabelDescription = True Then Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Label_1Normal Else Me.Tag = Me.Tag
        ' Two kinds of language entry appear below. One is a paired Text_..._1Normal /
        ' Text_..._3ToolTipNormal set of strings. The other is a txt_... entry whose .Text and
        ' .TooltipText give both parts. Which one a Case uses follows from the entry CSlanguage
        ' offers, not from the _1Normal or _1Standard suffix of the kind.
        ' DocumentSumVolume_1Standard uses paired strings, and DocumentReason_1Normal uses a
        ' txt_ entry.
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Label_3ToolTipNormal)
      Case enumPlaceHolderCharacter.LabelCurrency_1Normal
        ' Unlike Label_1Normal, this kind always overwrites Tag, whatever setLabelDescription
        ' says.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_LabelCurrency_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_LabelCurrency_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerTool_3ToolTipNormal
        ' Language key names do not always match the kind name: this kind reads the MatchCode
        ' entries. A search of CSlanguage by kind name will miss such entries, so the Case is
        ' the place to look up the key.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_MatchCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_MatchCode_3ToolTipNormal)
      Case enumPlaceHolderCharacter.FirmSingle_3ToolTipNormal
        ' FirmSingle, FirmSingle2 and FirmSingle3 read the Company1, Company2 and Company3
        ' entries in that order.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Company1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Company1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.FirmSingle2_3ToolTipNormal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Company2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Company2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.FirmSingle3_3ToolTipNormal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Company3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Company3_3ToolTipNormal)
      Case enumPlaceHolderCharacter.AdressMainStreet_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Street_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Street_3ToolTipNormal)
      Case enumPlaceHolderCharacter.AdressMainZIP_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_PostCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_PostCode_3ToolTipNormal)
      Case enumPlaceHolderCharacter.AdressMainCity_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_City_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_City_3ToolTipNormal)
      Case enumPlaceHolderCharacter.AdressMainState_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_State_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_State_3ToolTipNormal)
      Case enumPlaceHolderCharacter.AdressMainLand_1Normal
        ' AdressMainLand reads the StateIdentifier entries, AdressMainareaCode below reads
        ' FederalState, and AdressMainState above reads State.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_StateIdentifier_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_StateIdentifier_3ToolTipNormal)
      Case enumPlaceHolderCharacter.AdressMainareaCode_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_FederalState_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_FederalState_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Contact_1Normal
        ' Contact_1Normal reads the LastContactDate entries. ContactCharacter and
        ' CharacterGround read LastContactCharacter and LastContactGroundCharacter.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_LastContactDate_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_LastContactDate_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ContactCharacter_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_LastContactCharacter_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_LastContactCharacter_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CharacterGround_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_LastContactGroundCharacter_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_LastContactGroundCharacter_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Selection_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Selection_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Selection_3ToolTipNormal)

      ' The distributor kinds read the Customer_DistributorInfo entries. The three OtherInfo
      ' kinds match one to one by number.
      Case enumPlaceHolderCharacter.Customer_Distributor_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_Distributor.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_Distributor.TooltipText)
      Case enumPlaceHolderCharacter.Customer_DistributorCustomerType_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_CustomerType.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_CustomerType.TooltipText)
      Case enumPlaceHolderCharacter.Customer_DistributorCustomerNumber_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_CustomerNumber.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_CustomerNumber.TooltipText)
      Case enumPlaceHolderCharacter.Customer_DistributorInfo_OtherInfo1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.Customer_DistributorInfo_OtherInfo2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.Customer_DistributorInfo_OtherInfo3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo3.TooltipText)
      Case enumPlaceHolderCharacter.Customer_HighestSumCustomerVj_1Standard
        ' The HighestSum kinds read the HvAufSum entries and the CreditSum kinds the HvRgSum
        ' entries. The Vj kinds take the ...Vj entries and the kinds without Vj take the ...Lfd
        ' entries.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvAufSumVj.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvAufSumVj.TooltipText)
      Case enumPlaceHolderCharacter.Customer_HighestSumCustomer_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvAufSumLfd.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvAufSumLfd.TooltipText)
      Case enumPlaceHolderCharacter.Customer_CreditSumCustomerVj_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvRgSumVj.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvRgSumVj.TooltipText)
      Case enumPlaceHolderCharacter.Customer_CreditSumCustomer_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvRgSumLfd.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvRgSumLfd.TooltipText)
      Case enumPlaceHolderCharacter.Customer_ContactPersonBlock_1Standard
        ' The contact-person block and its phone, cellphone, fax and e-mail kinds read
        ' ContactPersonBlock entries. Contact_Cellphone reads the Handy entry and Contact_Email
        ' the EMail entry.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_ContactPersonBlock.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_ContactPersonBlock.TooltipText)
      Case enumPlaceHolderCharacter.Contact_Phone_1Standard
        Me.Tag = CSlanguage.txt_ContactPersonBlock_Phone.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_ContactPersonBlock_Phone.TooltipText)
      Case enumPlaceHolderCharacter.Contact_Cellphone_1Standard
        Me.Tag = CSlanguage.txt_ContactPersonBlock_Handy.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_ContactPersonBlock_Handy.TooltipText)
      Case enumPlaceHolderCharacter.Contact_Fax_1Standard
        Me.Tag = CSlanguage.txt_ContactPersonBlock_Fax.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_ContactPersonBlock_Fax.TooltipText)
      Case enumPlaceHolderCharacter.Contact_Email_1Standard
        Me.Tag = CSlanguage.txt_ContactPersonBlock_EMail.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_ContactPersonBlock_EMail.TooltipText)
      Case enumPlaceHolderCharacter.MainId_1Standard
        ' MainId reads txt_TextBoxPlaceHolder_MainId. The association and agent kinds below each
        ' have their own CustomerNumber entry and do not share the distributor's.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_MainId.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_MainId.TooltipText)
      Case enumPlaceHolderCharacter.Customer_AssociationInfo_Association_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_AssociationInfo_Association.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_AssociationInfo_Association.TooltipText)
      Case enumPlaceHolderCharacter.Customer_AssociationInfo_CustomerNumber_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_AssociationInfo_CustomerNumber.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_AssociationInfo_CustomerNumber.TooltipText)
      Case enumPlaceHolderCharacter.Customer_AgentInfo_Agent_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_AgentInfo_Agent.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_AgentInfo_Agent.TooltipText)
      Case enumPlaceHolderCharacter.Customer_AgentInfo_CustomerNumber_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_AgentInfo_CustomerNumber.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_AgentInfo_CustomerNumber.TooltipText)
      Case enumPlaceHolderCharacter.Customer_DunningStatus_1Standard
        ' Customer_DunningStatus is a plain text kind. Only the Picture variant below adds
        ' pictures.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DunningStatus.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DunningStatus.TooltipText)
      Case enumPlaceHolderCharacter.Customer_DunningStatusPicture_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DunningStatus_Visual.Text
        ' For this kind the tooltip is attached to tmpPicStatus, not to the text box. The hint
        ' appears only when the pointer rests on that picture, and the text box keeps whatever
        ' tooltip it had before.
        MeToolTip.SetToolTip(tmpPicStatus, CSlanguage.txt_TextBoxPlaceHolder_Customer_DunningStatus_Visual.TooltipText)

        ' The three images and tmpPicLink.Tag are those of the last-contact link. After this
        ' Case, tmpPicLink carries the same Tag value and the same images as it does for
        ' LinkLastContact_1ClickLink.
        _PicEnabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Enabled
        _PicDisabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Disabled
        _PicActive = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Clicked
        tmpPicLink.Tag = enumPlaceHolderCharacter.LinkLastContact_1ClickLink

        ' tmpPicLink is one instance shared by all link kinds. It becomes a child of this text
        ' box here, and its position and size are set once the Select has run.
        Me.Controls.Add(tmpPicLink)
        ' Within this method only this kind sets DocumentBillStatus. It is set to NoneGranted on
        ' every call, including a call made only to change the language.
        DocumentBillStatus = enumDocumentBillStatus.NoneGranted

      Case enumPlaceHolderCharacter.Billing_OrderSumNetCY_1Standard
        ' The billing and agency sums come in CY, PY1 and PY2 triples, and each kind reads the
        ' entry with the same suffix. Another period would need its own Case and its own
        ' language entries.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetCY_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetCY_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Billing_OrderSumNetPY1_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Billing_OrderSumNetPY2_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Billing_BillingSumNetCY_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetCY_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetCY_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Billing_BillingSumNetPY1_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Billing_BillingSumNetPY2_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY2_3ToolTipNormal)

      Case enumPlaceHolderCharacter.Billing_Offering_CY_1Standard
        ' The offering kinds read the OfferingSumNet entries, with the same CY, PY1 and PY2
        ' suffixes.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetCY.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetCY.TooltipText)
      Case enumPlaceHolderCharacter.Billing_Offering_PY1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY1.TooltipText)
      Case enumPlaceHolderCharacter.Billing_Offering_PY2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY2.TooltipText)

      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumNetCY_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetCY_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetCY_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumNetPY1_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumNetPY2_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumNetCY_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetCY_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetCY_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumNetPY1_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumNetPY2_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY2_3ToolTipNormal)

      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumAgencyProvision_CY_1Standard
        ' Agency provision has two triples, one for OrderSum and one for BillingSum. Each kind
        ' reads the entry with the same block and suffix.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_CY.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_CY.TooltipText)
      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumAgencyProvision_PY1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY1.TooltipText)
      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumAgencyProvision_PY2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY2.TooltipText)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumAgencyProvision_CY_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_CY.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_CY.TooltipText)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumAgencyProvision_PY1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY1.TooltipText)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumAgencyProvision_PY2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY2.TooltipText)

      Case enumPlaceHolderCharacter.ReminderDate_1Normal
        ' ReminderDate reads the ReminderDateTime entries.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ReminderDateTime_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ReminderDateTime_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ReminderGroundCharacter_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ReminderGroundCharacter_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ReminderGroundCharacter_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ReminderCharacter_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ReminderCharacter_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ReminderCharacter_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CurrentYear_1Normal
        ' CurrentYear, PreviousYear1 and PreviousYear2 are caption-only kinds with no link or
        ' picture.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CurrentYear_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CurrentYear_3ToolTipNormal)
      Case enumPlaceHolderCharacter.PreviousYear1_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_PreviousYear1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_PreviousYear1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.PreviousYear2_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_PreviousYear2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_PreviousYear2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.LinkLastContact_1ClickLink
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_LinkLastContact_1Normal
        ' For link kinds the tooltip goes on tmpPicLink, so only the link picture shows it. The
        ' text box's own tooltip is left as it was.
        MeToolTip.SetToolTip(tmpPicLink, CSlanguage.Text_TextBoxPlaceHolder_LinkLastContact_3ToolTipNormal)

        ' _PicEnabled, _PicDisabled and _PicActive hold the three images of the link kind chosen
        ' here. Each link kind overwrites all three, so after a change of kind none of the old
        ' kind's images remain.
        _PicEnabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Enabled
        _PicDisabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Disabled
        _PicActive = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Clicked
        ' tmpPicLink.Tag carries the link kind, so code holding only the picture can tell the
        ' links apart.
        tmpPicLink.Tag = enumPlaceHolderCharacter.LinkLastContact_1ClickLink

        Me.Controls.Add(tmpPicLink)

      Case enumPlaceHolderCharacter.LinkReminder_1ClickLink
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_LinkReminder_1Normal
        MeToolTip.SetToolTip(tmpPicLink, CSlanguage.Text_TextBoxPlaceHolder_LinkReminder_3ToolTipNormal)

        ' The reminder link takes its three images from img_PlaceHolder_ClickLink_Reminder and
        ' its picture is later sized 16 x 16.
        _PicEnabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Reminder.Enabled
        _PicDisabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Reminder.Disabled
        _PicActive = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Reminder.Clicked
        tmpPicLink.Tag = enumPlaceHolderCharacter.LinkReminder_1ClickLink

        Me.Controls.Add(tmpPicLink)

      Case enumPlaceHolderCharacter.LinkCommunication_1ClickLink
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_LinkCommunication.Text
        MeToolTip.SetToolTip(tmpPicLink, CSlanguage.txt_TextBoxPlaceHolder_LinkCommunication.TooltipText)

        ' The communication link takes its images from img_PlaceHolder_ClickLink_Communication.
        ' It is the only link whose picture is later sized 32 x 32.
        _PicEnabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Communication.Enabled
        _PicDisabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Communication.Disabled
        _PicActive = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Communication.Clicked
        tmpPicLink.Tag = enumPlaceHolderCharacter.LinkCommunication_1ClickLink

        Me.Controls.Add(tmpPicLink)

      Case enumPlaceHolderCharacter.Communication_StandardPhone_1Normal
        ' The standard communication kinds are caption-only. StandardHandy reads the
        ' StandardHandy entries under that name.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardPhone_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardPhone_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Communication_StandardHandy_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardHandy_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardHandy_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Communication_StandardFax_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardFax_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardFax_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Communication_StandardEMail_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardEMail_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardEMail_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Communication_StandardInternet_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardInternet_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardInternet_3ToolTipNormal)


      'Modul Kunden
      Case enumPlaceHolderCharacter.Customer_MainType_1Normal
        ' In the customer module, Customer_Tree reads the Category entries, Customer_Identifiers
        ' reads Identifier, and Customer_ContactInformation reads ContactInfo.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_MainType_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_MainType_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_Since_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Since_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Since_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_Number_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Number_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Number_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_Debitornumber_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_DebitorNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_DebitorNumber_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_Lock_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Lock_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Lock_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_Trade_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Trade_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Trade_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_Group_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Group_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Group_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_Tree_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Category_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Category_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_Identifiers_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Identifier_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Identifier_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_Tour_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Tour_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Tour_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_TourSort_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_TourSort_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_TourSort_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_ContactInformation_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_ContactInfo_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_ContactInfo_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_ContactFrequency_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_ContactFrequency_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_ContactFrequency_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_OtherInfo1_1Standard
        ' The customer OtherInfo kinds read txt_ entries, unlike the Text_ pairs around them.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.Customer_OtherInfo2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.Customer_OtherInfo3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo3.TooltipText)
      Case enumPlaceHolderCharacter.Cutomer_Distance_1Normal
        ' The enumeration member is named Cutomer_Distance, while its language entries are named
        ' Customer_Distance.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Distance_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Distance_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_SalesDepartement_1Normal
        ' Customer_SalesDepartement reads the SalesArea entries and Customer_TraderDepartement
        ' reads TradingArea.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_SalesArea_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_SalesArea_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Customer_TraderDepartement_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_TradingArea_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_TradingArea_3ToolTipNormal)


      Case enumPlaceHolderCharacter.CorporationForm_1Normal
        ' The company data kinds (corporation form, owners, register, tax numbers) match their
        ' entries one to one by name.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CorporationForm_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CorporationForm_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Owner1_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Owner1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Owner1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Owner2_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Owner2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Owner2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.RegisterJustice_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_RegisterJustice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_RegisterJustice_3ToolTipNormal)
      Case enumPlaceHolderCharacter.RegisterNumber_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_RegisterNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_RegisterNumber_3ToolTipNormal)
      Case enumPlaceHolderCharacter.SalesTaxIdentificationNumber_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_SalesTaxIdentificationNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_SalesTaxIdentificationNumber_3ToolTipNormal)

      Case enumPlaceHolderCharacter.TaxNumber_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_TaxNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_TaxNumber_3ToolTipNormal)

      'Modul Händler
      Case enumPlaceHolderCharacter.Distributor_OtherInfo1_1Standard
        ' Distributor, agent, association, object and user each have three OtherInfo kinds.
        ' Number n reads the OtherInfo entry with the same number within its own module.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.Distributor_OtherInfo2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.Distributor_OtherInfo3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo3.TooltipText)

      Case enumPlaceHolderCharacter.Agent_OtherInfo1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.Agent_OtherInfo2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.Agent_OtherInfo3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo3.TooltipText)

      'Modul Verein
      Case enumPlaceHolderCharacter.Association_OtherInfo1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.Association_OtherInfo2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.Association_OtherInfo3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo3.TooltipText)

      'Modul Objekte
      Case enumPlaceHolderCharacter.Object_OtherInfo1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.Object_OtherInfo2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.Object_OtherInfo3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo3.TooltipText)

      'Userdaten
      Case enumPlaceHolderCharacter.User_OtherInfo1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.User_OtherInfo2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.User_OtherInfo3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo3.TooltipText)

      'Modul Artikel
      Case enumPlaceHolderCharacter.ArticleDescription1_1Normal
        ' The article module uses paired Text_ entries. Most kinds match their entries by name.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleDescription2_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleDescription3_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription3_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleId_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleId_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleId_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleNumber_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleNumber_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleDistributorNumber_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleDistributorNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleDistributorNumber_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleCode_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleCode_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleMarked_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleMarked_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleMarked_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleDistributorMatchCodeNumber_1Normal
        ' ArticleDistributorMatchCodeNumber reads the ArticleDistributorMatchCode entries.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleDistributorMatchCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleDistributorMatchCode_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleCategory_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleCategory_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleCategory_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSince_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSince_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSince_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesTax_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesTax_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesTax_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleAllowedForCashDiscount_1Standard
        ' The three Allowed kinds end in _1Standard but read Text_..._1Normal entries.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForCashDiscount_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForCashDiscount_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleAllowedForReduction_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForReduction_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForReduction_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleAllowedForAddition_1Standard
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForAddition_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForAddition_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleAccountInland_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountInland_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountInland_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleAccountOverseas_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountOverseas_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountOverseas_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleAccountEurope_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountEurope_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountEurope_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleCostCentre_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleCostCentre_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleCostCentre_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleCharacter_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleCharacter_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleCharacter_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleProductType_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleProductType_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleProductType_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoNetPrice_1Normal
        ' The BaseInfo and SalesInfo blocks mirror each other: unit, weight, volume, price unit,
        ' covering box, inner packages 1 to 3 with their weights, and package code. BaseInfo
        ' adds NetPrice; SalesInfo adds GrossPrice and RecommendedRetailPrice. Both have
        ' CostPrice.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoNetPrice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoNetPrice_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoCostPrice_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoCostPrice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoCostPrice_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoUnit_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoWeightUnit_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoWeightArticle_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightArticle_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightArticle_3ToolTipNormal)

      Case enumPlaceHolderCharacter.ArticleBaseInfoVolumeUnit_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoVolumeArticle_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeArticle_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeArticle_3ToolTipNormal)

      Case enumPlaceHolderCharacter.ArticleBaseInfoPriceUnit_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoPriceUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoPriceUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoCoveringBox_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoCoveringBox_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoCoveringBox_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoWeightCoveringBox_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightCoveringBox_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightCoveringBox_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoInnerPackages1_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoWeightInnerPackages1_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages1_3ToolTipNormal)

      Case enumPlaceHolderCharacter.ArticleBaseInfoInnerPackages2_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoWeightInnerPackages2_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoInnerPackages3_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages3_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoWeightInnerPackages3_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages3_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleBaseInfoPackageCode_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoPackageCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoPackageCode_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoCostPrice_1Normal
        ' This is the SalesInfo counterpart of the BaseInfo block above, read from the SalesInfo
        ' entries.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoCostPrice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoCostPrice_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoGrossPrice_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoGrossPrice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoGrossPrice_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoUnit_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoWeightUnit_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoWeightArticle_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightArticle_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightArticle_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoVolumeUnit_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoVolumeArticle_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeArticle_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeArticle_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoPriceUnit_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoPriceUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoPriceUnit_3ToolTipNormal)

      Case enumPlaceHolderCharacter.ArticleSalesInfoCoveringBox_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoCoveringBox_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoCoveringBox_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoWeightCoveringBox_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightCoveringBox_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightCoveringBox_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoInnerPackages1_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoWeightInnerPackages1_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages1_3ToolTipNormal)

      Case enumPlaceHolderCharacter.ArticleSalesInfoInnerPackages2_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoWeightInnerPackages2_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoInnerPackages3_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages3_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoWeightInnerPackages3_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages3_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoPackageCode_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoPackageCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoPackageCode_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ArticleSalesInfoRecommendedRetailPrice_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoRecommendedRetailPrice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoRecommendedRetailPrice_3ToolTipNormal)

      Case enumPlaceHolderCharacter.Article_Stock_Stock_1Standard
        ' The stock kinds read txt_ entries named after the kind.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Stock.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Stock.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_DeliveryTime_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_DeliveryTime.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_DeliveryTime.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_ReorderLevel_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_ReorderLevel.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_ReorderLevel.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_PreferentialOrderSize_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_PreferentialOrderSize.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_PreferentialOrderSize.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_StockGroundHall_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_StockGroundHall.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_StockGroundHall.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_StockGroundLane_1Standard
        ' Article_Stock_StockGroundLane reads the StockGroundCorridor entries.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_StockGroundCorridor.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_StockGroundCorridor.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_ShelfSpace_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_ShelfSpace.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_ShelfSpace.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_MaximalInventory_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_MaximalInventory.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_MaximalInventory.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Standard_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Standard.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Standard.TooltipText)

      Case enumPlaceHolderCharacter.Article_Stock_Inventory_OpeningStock_1Standard
        ' The inventory kinds each read an Inventory entry of the same name, with _Lot kept in
        ' the entry name.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_OpeningStock.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_OpeningStock.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Booking_Lot_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Booking_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Booking_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_InwardGoodsMovement_Lot_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_InwardGoodsMovement_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_InwardGoodsMovement_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Order_Lot_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Order_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Order_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Delivery_Lot_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Delivery_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Delivery_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Bill_Lot_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Bill_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Bill_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Credit_Lot_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Credit_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Credit_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Actual_Lot_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Actual_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Actual_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Nominal_Lot_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Nominal_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Nominal_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Aviable_Lot_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Aviable_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Aviable_Lot.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ValidSince_1Standard
        ' The base price scale has five head kinds and ten steps of two kinds each, so it needs
        ' 25 Cases.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ValidSince.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ValidSince.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_PriceCategory_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_PriceCategory.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_PriceCategory.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_DocumentNote_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_DocumentNote.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_DocumentNote.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_Info_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_Info.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_Info.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_Price_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_Price.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_Price.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_1_1Standard
        ' Step n reads ScaleFrom_n and ScalePrice_n. The trailing _1Standard belongs to the kind
        ' name, not to the step, so ScaleFrom_1_1Standard is step 1 and ScaleFrom_10_1Standard
        ' is step 10.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_1.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_1.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_2.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_2.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_3.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_3.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_4_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_4.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_4_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_4.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_5_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_5.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_5_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_5.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_6_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_6.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_6.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_6_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_6.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_6.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_7_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_7.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_7.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_7_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_7.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_7.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_8_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_8.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_8.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_8_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_8.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_8.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_9_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_9.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_9.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_9_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_9.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_9.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_10_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_10.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_10.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_10_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_10.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_10.TooltipText)


      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ValidSince_1Standard
        ' The sales price scale has six head kinds (GrossPrice is added) and ten steps of three
        ' kinds each, so it needs 36 Cases.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ValidSince.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ValidSince.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_PriceCategory_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_PriceCategory.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_PriceCategory.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_DocumentNote_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_DocumentNote.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_DocumentNote.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_Info_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_Info.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_Info.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_Price_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_Price.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_Price.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_GrossPrice_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_GrossPrice.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_GrossPrice.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_1_1Standard
        ' Each sales step has ScaleFrom_n, ScalePrice_n and ScaleGrossPrice_n, and each reads
        ' the entry with the same step number.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_1.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_1.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_1.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_2.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_2.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_2.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_3.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_3.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_3.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_4_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_4.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_4_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_4.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_4_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_4.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_5_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_5.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_5_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_5.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_5_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_5.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_6_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_6.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_6.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_6_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_6.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_6.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_6_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_6.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_6.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_7_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_7.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_7.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_7_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_7.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_7.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_7_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_7.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_7.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_8_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_8.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_8.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_8_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_8.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_8.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_8_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_8.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_8.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_9_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_9.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_9.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_9_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_9.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_9.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_9_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_9.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_9.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_10_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_10.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_10.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_10_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_10.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_10.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_10_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_10.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_10.TooltipText)

      'Document
      Case enumPlaceHolderCharacter.DocumentType_1Normal
        ' The document kinds mix both entry styles. Check CSlanguage for the name before adding
        ' one.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentType_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentType_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentDate_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentDate_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentDate_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentNumber_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentNumber_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentCustomerDate_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerDate_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerDate_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentCustomerNumber_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerNumber_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentCustomerMark_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerMark_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerMark_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentReason_1Normal
        ' DocumentReason_1Normal reads a txt_ entry despite its _1Normal suffix. DocumentObject
        ' and DocumentSumNetFull below do the same.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentReason.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentReason.TooltipText)
      Case enumPlaceHolderCharacter.DocumentNumberFree_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentNumberFree_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentNumberFree_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentProcessNumber_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentProcessNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentProcessNumber_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentInPrintDate_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentInPrintDate_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentInPrintDate_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentNote_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentNote_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentNote_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentDistributor_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentDistributor_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentDistributor_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentAgent_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentAgent_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentAgent_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentAgent2_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentAgent2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentAgent2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentAssociation_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentAssociation_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentAssociation_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentProject_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentProject_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentProject_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentObject_1Normal
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentObject.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentObject.TooltipText)
      Case enumPlaceHolderCharacter.DocumentReminderDate_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderDate_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderDate_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentReminderTime_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderTime_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderTime_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentReminderAdministrator_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderAdministrator_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderAdministrator_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentPaymentPractice_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentPaymentPractice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentPaymentPractice_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentDeliveryCondition_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentDeliveryCondition_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentDeliveryCondition_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentDispatch_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentDispatch_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentDispatch_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSum_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSum_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSum_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumAllowance_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAllowance_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAllowance_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumAllowance2_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAllowance2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAllowance2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumNet_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumNet_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumNet_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumNetFull_1Normal
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentSumNetFull.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentSumNetFull.TooltipText)
      Case enumPlaceHolderCharacter.DocumentSumTotal_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumTotal_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumTotal_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumAddition_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAddition_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAddition_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumReduction_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumReduction_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumReduction_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentIsCustomerPortalOrder_1Standard
        ' The portal-order and percent kinds read txt_ entries.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentIsCustomerPortalOrder.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentIsCustomerPortalOrder.TooltipText)
      Case enumPlaceHolderCharacter.DocumentPercentAgencyProvision_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgencyProvision.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgencyProvision.TooltipText)
      Case enumPlaceHolderCharacter.DocumentPercentAgentProvision_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgentProvision.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgentProvision.TooltipText)
      Case enumPlaceHolderCharacter.DocumentPercentAgent2Provision_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgent2Provision.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgent2Provision.TooltipText)
      Case enumPlaceHolderCharacter.DocumentPercentAllowance_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAllowance.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAllowance.TooltipText)
      Case enumPlaceHolderCharacter.DocumentPercentAllowance2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAllowance2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAllowance2.TooltipText)
      Case enumPlaceHolderCharacter.DocumentSumQualifyingForCashDiscount_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumQualifyingForCashDiscount_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumQualifyingForCashDiscount_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumCountPosition_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumCountPosition_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumCountPosition_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumCountArticle_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumCountArticle_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumCountArticle_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumWeight_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumWeight_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumWeight_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumVolume_1Standard
        ' The kind ends in _1Standard, but the entries are the Text_ pair ending in _1Normal.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumVolume_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumVolume_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentHeader_1Normal
        ' DocumentHeader, DocumentFooter and Popup are the only kinds that add the rich-text
        ' area.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentHeader.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentHeader.TooltipText)

        ' This leaves a one-pixel margin on every side: a box of 200 x 100 gives a rich-text
        ' area of 198 x 98 at (1, 1). The size is taken from the box at the moment of this call.
        ' No Anchor or Dock is set here, so a later resize of the box does not resize _rtf.
        _rtf.Top = 1
        _rtf.Left = 1
        _rtf.Width = Me.Width - 2
        _rtf.Height = Me.Height - 2
        ' Both shows each bar only when the content needs it. The horizontal bar also appears
        ' only while WordWrap on _rtf is False.
        _rtf.ScrollBars = RichTextBoxScrollBars.Both
        ' _rtf becomes a child of the text box and is drawn over the box's own client area,
        ' apart from the one-pixel margin.
        Me.Controls.Add(_rtf)

      Case enumPlaceHolderCharacter.DocumentFooter_1Normal
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentFooter.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentFooter.TooltipText)

        ' Same layout as the header. _rtf is a single field, so the header, footer and popup
        ' kinds all use one rich-text control and the settings made here.
        _rtf.Top = 1
        _rtf.Left = 1
        _rtf.Width = Me.Width - 2
        _rtf.Height = Me.Height - 2
        _rtf.ScrollBars = RichTextBoxScrollBars.Both
        Me.Controls.Add(_rtf)

      Case enumPlaceHolderCharacter.Popup_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Popup.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Popup.TooltipText)

        ' Same rich-text setup as for header and footer, with the same one-pixel margin and the
        ' size taken at the time of the call.
        _rtf.Top = 1
        _rtf.Left = 1
        _rtf.Width = Me.Width - 2
        _rtf.Height = Me.Height - 2
        _rtf.ScrollBars = RichTextBoxScrollBars.Both
        Me.Controls.Add(_rtf)

      Case enumPlaceHolderCharacter.Document_CashDiscount_Date1_1Standard
        ' The cash-discount terms 1, 2 and Complete each have Date, Sum and DiscountAmount
        ' kinds. Each reads the entry with the same term suffix.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Date1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Date1.TooltipText)
      Case enumPlaceHolderCharacter.Document_CashDiscount_Sum1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Sum1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Sum1.TooltipText)
      Case enumPlaceHolderCharacter.Document_CashDiscount_DiscountAmount1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount1.TooltipText)

      Case enumPlaceHolderCharacter.Document_CashDiscount_Date2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Date2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Date2.TooltipText)
      Case enumPlaceHolderCharacter.Document_CashDiscount_Sum2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Sum2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Sum2.TooltipText)
      Case enumPlaceHolderCharacter.Document_CashDiscount_DiscountAmount2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount2.TooltipText)

      Case enumPlaceHolderCharacter.Document_CashDiscount_DateComplete_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DateComplete.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DateComplete.TooltipText)
      Case enumPlaceHolderCharacter.Document_CashDiscount_SumComplete_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_SumComplete.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_SumComplete.TooltipText)
      Case enumPlaceHolderCharacter.Document_CashDiscount_DiscountAmountComplete_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmountComplete.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmountComplete.TooltipText)

      Case enumPlaceHolderCharacter.DocumentIncomingPaymentsSum_1Normal
        ' The incoming-payment, balance and adjust kinds are captions only. DocumentSumAdjust
        ' reads a txt_ entry.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentIncomingPaymentsSum_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentIncomingPaymentsSum_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentIncomingPaymentsCount_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentIncomingPaymentsCount_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentIncomingPaymentsCount_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentAccountBalance_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentAccountBalance_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentAccountBalance_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumAdjust_1Normal
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentSumAdjust.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentSumAdjust.TooltipText)
      Case enumPlaceHolderCharacter.DocumentContainerDescription_1Standard
        ' The container kinds read txt_ entries named after the kind.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerDescription.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerDescription.TooltipText)
      Case enumPlaceHolderCharacter.DocumentContainerInfo_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerInfo.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerInfo.TooltipText)
      Case enumPlaceHolderCharacter.DocumentContainerVolume_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolume.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolume.TooltipText)
      Case enumPlaceHolderCharacter.DocumentContainerVolumeFreeSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeFreeSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeFreeSum.TooltipText)
      Case enumPlaceHolderCharacter.DocumentContainerVolumeFreePercent_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeFreePercent.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeFreePercent.TooltipText)
      Case enumPlaceHolderCharacter.DocumentContainerVolumeReservedPercent_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeReservedPercent.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeReservedPercent.TooltipText)

      'Mahnwesen
      Case enumPlaceHolderCharacter.Document_Dunning_Date3_1Standard
        ' The dunning kinds read Document_Dunning entries of the same name.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_Date3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_Date3.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_AdvocatDate_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_AdvocatDate.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_AdvocatDate.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_AdjustDate_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_AdjustDate.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_AdjustDate.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_ConsiderationReductionDate_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionDate.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionDate.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_ConsiderationReductionSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_ConsiderationReductionInfo_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionInfo.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionInfo.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_ToDun_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ToDun.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ToDun.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_ToDunInfo_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ToDunInfo.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ToDunInfo.TooltipText)

      'DFÜ
      Case enumPlaceHolderCharacter.Document_EDI_EDITransportType_1Standard
        ' The EDI transport type reads Document_EDI_EDITransportType.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_EDI_EDITransportType.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_EDI_EDITransportType.TooltipText)

      Case enumPlaceHolderCharacter.Document_DesiredDelivery_Date_1Standard
        ' The desired-delivery kinds are Date, CalendarWeek, Info and IsFixDate. The
        ' expected-delivery kinds further down have no IsFixDate.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_Date.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_Date.TooltipText)
      Case enumPlaceHolderCharacter.Document_DesiredDelivery_CalendarWeek_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_CalendarWeek.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_CalendarWeek.TooltipText)
      Case enumPlaceHolderCharacter.Document_DesiredDelivery_Info_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_Info.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_Info.TooltipText)
      Case enumPlaceHolderCharacter.Document_DesiredDelivery_IsFixDate_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_IsFixDate.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_IsFixDate.TooltipText)

      Case enumPlaceHolderCharacter.Document_PositionBlock_ArticleName_1_1Standard
        ' The position-block article names drop one underscore: ArticleName_1_1Standard reads
        ' ArticleName1, and so on up to 5.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName1.TooltipText)
      Case enumPlaceHolderCharacter.Document_PositionBlock_ArticleName_2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName2.TooltipText)
      Case enumPlaceHolderCharacter.Document_PositionBlock_ArticleName_3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName3.TooltipText)
      Case enumPlaceHolderCharacter.Document_PositionBlock_ArticleName_4_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName4.TooltipText)
      Case enumPlaceHolderCharacter.Document_PositionBlock_ArticleName_5_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName5.TooltipText)
      Case enumPlaceHolderCharacter.Document_PositionBlock_AccountingPeriod_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_AccountingPeriod.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_AccountingPeriod.TooltipText)

      Case enumPlaceHolderCharacter.DocumentSumAgencyProvision_1Normal
        ' The provision and gross-profit sums read Text_ pairs.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgencyProvision_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgencyProvision_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumAgentProvision_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgentProvision_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgentProvision_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumAgent2Provision_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgent2Provision_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgent2Provision_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumGrossProfit_1Normal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumGrossProfit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumGrossProfit_3ToolTipNormal)

      Case enumPlaceHolderCharacter.Document_Address_VisitorAddress_State_1Standard
        ' The document address kinds shorten their names in the entries: VisitorAddress reads
        ' Visitor_..., and ShippingAddress_Company_1 reads Shipping_Company1. Billing follows
        ' the same pattern.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_State.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_State.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_VisitorAddress_PostCode_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_PostCode.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_PostCode.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_VisitorAddress_City_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_City.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_City.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_VisitorAddress_Street_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_Street.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_Street.TooltipText)

      Case enumPlaceHolderCharacter.Document_Address_ShippingAddress_Company_1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company1.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ShippingAddress_Company_2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company2.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ShippingAddress_Company_3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company3.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ShippingAddress_State_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_State.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_State.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ShippingAddress_PostCode_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_PostCode.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_PostCode.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ShippingAddress_City_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_City.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_City.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ShippingAddress_Street_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Street.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Street.TooltipText)

      Case enumPlaceHolderCharacter.Document_Address_BillingAddress_Company_1_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company1.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_BillingAddress_Company_2_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company2.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_BillingAddress_Company_3_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company3.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_BillingAddress_State_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_State.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_State.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_BillingAddress_PostCode_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_PostCode.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_PostCode.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_BillingAddress_City_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_City.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_City.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_BillingAddress_Street_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Street.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Street.TooltipText)

      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_Lastname_1Standard
        ' The contact-person address kinds read ContactPerson entries of the same name.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Lastname.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Lastname.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_Firstname_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Firstname.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Firstname.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_Title_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Title.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Title.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_State_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_State.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_State.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_PostCode_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_PostCode.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_PostCode.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_City_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_City.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_City.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_Street_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Street.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Street.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_Salutation_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Salutation.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Salutation.TooltipText)


      Case enumPlaceHolderCharacter.Document_Transfer_Sum_Bill_1Standard
        ' The transfer sums read Document_Transfer_Sum entries for Bill and Credit.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Transfer_Sum_Bill.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Transfer_Sum_Bill.TooltipText)
      Case enumPlaceHolderCharacter.Document_Transfer_Sum_Credit_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Transfer_Sum_Credit.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Transfer_Sum_Credit.TooltipText)

      'DocumentNonTransfer

      Case enumPlaceHolderCharacter.Document_ExpectedDelivery_Date_1Standard
        ' The expected-delivery kinds read Document_ExpectedDelivery entries.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_Date.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_Date.TooltipText)
      Case enumPlaceHolderCharacter.Document_ExpectedDelivery_CalendarWeek_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_CalendarWeek.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_CalendarWeek.TooltipText)
      Case enumPlaceHolderCharacter.Document_ExpectedDelivery_Info_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_Info.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_Info.TooltipText)

      Case enumPlaceHolderCharacter.Document_CostAllocation1_Text_1Standard
        ' Cost-allocation block n reads only the entries carrying the same number.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation1_AdditionOrReduction_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation1_PercentOrSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation1_Combination_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation1_Sum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation1_SubSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_SubSum.TooltipText)

      Case enumPlaceHolderCharacter.Document_CostAllocation2_Text_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation2_AdditionOrReduction_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation2_PercentOrSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation2_Combination_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation2_Sum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation2_SubSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_SubSum.TooltipText)

      Case enumPlaceHolderCharacter.Document_CostAllocation3_Text_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation3_AdditionOrReduction_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation3_PercentOrSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation3_Combination_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation3_Sum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation3_SubSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_SubSum.TooltipText)

      Case enumPlaceHolderCharacter.Document_CostAllocation4_Text_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation4_AdditionOrReduction_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation4_PercentOrSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation4_Combination_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation4_Sum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation4_SubSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_SubSum.TooltipText)

      Case enumPlaceHolderCharacter.Document_CostAllocation5_Text_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation5_AdditionOrReduction_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation5_PercentOrSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation5_Combination_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation5_Sum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation5_SubSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_SubSum.TooltipText)

      Case enumPlaceHolderCharacter.Document_CostAllocation6_Text_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation6_AdditionOrReduction_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation6_PercentOrSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation6_Combination_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation6_Sum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation6_SubSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_SubSum.TooltipText)

      Case enumPlaceHolderCharacter.Document_CostAllocation7_Text_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation7_AdditionOrReduction_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation7_PercentOrSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation7_Combination_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_Combination.TooltipText)

      Case enumPlaceHolderCharacter.Document_CostAllocation8_AdditionOrReduction_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation8_PercentOrSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation8_Combination_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation8_Sum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation8_SubSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_SubSum.TooltipText)

      Case enumPlaceHolderCharacter.Document_CostAllocation9_Text_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation9_AdditionOrReduction_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation9_PercentOrSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation9_Combination_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation9_Sum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation9_SubSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_SubSum.TooltipText)

      Case enumPlaceHolderCharacter.Document_CostAllocation10_Text_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation10_AdditionOrReduction_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation10_PercentOrSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation10_Combination_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation10_Sum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation10_SubSum_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_SubSum.TooltipText)

      Case enumPlaceHolderCharacter.Document_PaymentShedule_1Standard
        ' The kind and its entry are both named PaymentShedule.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PaymentShedule.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PaymentShedule.TooltipText)

      Case enumPlaceHolderCharacter.Document_Clerk_1Standard
        ' The clerk and collective bill number kinds are the last captions. Any other kind falls
        ' through without changing Tag or tooltip.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Clerk.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Clerk.TooltipText)
      Case enumPlaceHolderCharacter.Document_CollectiveBillNumber_1Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CollectiveBillNumber.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CollectiveBillNumber.TooltipText)

    End Select

    ' Text is copied from Tag once the Select has run, so the box shows its caption as its own
    ' text. A kind with no Case keeps its old Tag, and the box then shows whatever Tag held
    ' before this call. Tag is an Object, so this line converts it to String at run time and
    ' compiles only with Option Strict Off.
    Me.Text = Tag

    ' This runs after the Select for every kind. Each call therefore resets the link to Disabled
    ' after the images of the current kind have been chosen above. Kinds without a link also get
    ' this status and the sizes below.
    Me.LinkStatus = enumLinkStatus.Disabled
    tmpPicLink.Location = New Point(0, 0)
    ' LinkCommunication_1ClickLink gets a 32 x 32 picture and every other kind 16 x 16. Location
    ' (0, 0) is the top-left corner of this text box, because the link kinds add tmpPicLink to
    ' Me.Controls.
    If PlaceHolderCharacter = enumPlaceHolderCharacter.LinkCommunication_1ClickLink Then tmpPicLink.Size = New Size(32, 32) Else tmpPicLink.Size = New Size(16, 16)
    ' The status picture gets its location, size, stretch mode and Dock on every call and for
    ' every kind. None of this depends on the Case taken above.
    tmpPicStatus.Location = New Point(0, 0)
    tmpPicStatus.Size = New Size(64, 64)
    tmpPicStatus.SizeMode = PictureBoxSizeMode.StretchImage
    ' With Dock set to Fill, the parent's layout sets the picture's bounds to the parent's
    ' client area. The 64 x 64 size and (0, 0) location above therefore hold only while
    ' tmpPicStatus has no parent. StretchImage scales the image to whatever size the box ends up
    ' with.
    tmpPicStatus.Dock = DockStyle.Fill

  End Sub


#End Region

End Class
