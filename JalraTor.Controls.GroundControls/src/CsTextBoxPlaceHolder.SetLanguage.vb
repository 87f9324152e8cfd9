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
    ' The frame item gets only its caption here. contextSelection_Opening ticks it each time the
    ' menu opens if BorderStyle is FixedSingle, and its Click handler switches between FixedSingle
    ' and None, but only while Editable is True. Every caption is read from CSlanguage again on
    ' each call, so after a language switch one more SetLanguage call relabels the whole menu.
    contextMenuItemBorderStyle.Text = CSlanguage.Menu_TextBoxPlaceHolder_Frame_1Normal
    contextMenuItemBorderStyle.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Frame_3ToolTipNormal
    ' contextMenuItemBackGround gets only a caption and a tooltip. The colour itself is changed by
    ' the Click handlers of the two items set next: one opens a ColorDialog, the other copies the
    ' container's colour.
    contextMenuItemBackGround.Text = CSlanguage.Menu_TextBoxPlaceHolder_BackColor_1Normal
    contextMenuItemBackGround.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_BackColor_3ToolTipNormal
    ' Its handler presets a ColorDialog with the current BackColor and assigns the chosen colour
    ' only when the dialog returns OK. Closing it with Cancel leaves BackColor as it was.
    contextMenuItemBackColorSelect.Text = CSlanguage.Menu_TextBoxPlaceHolder_BackColorColorSelection_1Normal
    contextMenuItemBackColorSelect.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_BackColorColorSelection_3ToolTipNormal
    ' This caption belongs to the item whose handler sets BackColor to Parent.BackColor in one
    ' step, with no dialog, so the box takes on its container's background.
    contextMenuItemBackColorBackGround.Text = CSlanguage.Menu_TextBoxPlaceHolder_BackColorColorLikeBackColor_1Normal
    contextMenuItemBackColorBackGround.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_BackColorColorLikeBackColor_3ToolTipNormal
    ' As with the background group, contextMenuItemForeGround is only labelled here. ForeColor is
    ' changed by the two items set below.
    contextMenuItemForeGround.Text = CSlanguage.Menu_TextBoxPlaceHolder_ForeColor_1Normal
    contextMenuItemForeGround.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_ForeColor_3ToolTipNormal
    ' The handler presets its ColorDialog with the current ForeColor. Confirming without picking
    ' another colour assigns the same colour again, and Cancel changes nothing.
    contextMenuItemForeColorSelect.Text = CSlanguage.Menu_TextBoxPlaceHolder_ForeColorColorSelection_1Normal
    contextMenuItemForeColorSelect.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_ForeColorColorSelection_3ToolTipNormal
    ' Its handler sets ForeColor to Parent.ForeColor. It is the text-colour counterpart of the
    ' background item that copies Parent.BackColor.
    contextMenuItemForeColorForeGround.Text = CSlanguage.Menu_TextBoxPlaceHolder_ForeColorColorLikeForeColor_1Normal
    contextMenuItemForeColorForeGround.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_ForeColorColorLikeForeColor_3ToolTipNormal
    ' The font handler opens a FontDialog preset with the current Font and assigns the chosen font
    ' only on OK, so Cancel keeps the font the box had.
    contextMenuItemFont.Text = CSlanguage.Menu_TextBoxPlaceHolder_Font_1Normal
    contextMenuItemFont.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Font_3ToolTipNormal
    ' contextMenuItemAlign groups the three alignment items. Each of those sets TextAlign directly
    ' to Left, Center or Right, so none of their handlers reads a tick.
    contextMenuItemAlign.Text = CSlanguage.Menu_TextBoxPlaceHolder_Align_1Normal
    contextMenuItemAlign.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Align_3ToolTipNormal
    ' When the menu opens, all three alignment ticks are cleared and the one equal to TextAlign is
    ' ticked again. For example, with TextAlign = Center only the Center item shows a tick.
    contextMenuItemAlignLeft.Text = CSlanguage.Menu_TextBoxPlaceHolder_AlignLeft_1Normal
    contextMenuItemAlignLeft.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_AlignLeft_3ToolTipNormal
    contextMenuItemAlignCenter.Text = CSlanguage.Menu_TextBoxPlaceHolder_AlignCenter_1Normal
    contextMenuItemAlignCenter.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_AlignCenter_3ToolTipNormal
    contextMenuItemAlignRight.Text = CSlanguage.Menu_TextBoxPlaceHolder_AlignRight_1Normal
    contextMenuItemAlignRight.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_AlignRight_3ToolTipNormal
    ' Clicking this item sets Moveable to the opposite of its tick and turns Sizeable off when
    ' Moveable ends up True. While Editable is True, Me_KeyDown then moves the box one pixel per
    ' arrow key: Left on a box at Left = 40 puts it at 39, and MeToolTip shows the new Left and
    ' Top for 1000 ms.
    contextMenuItemMoveable.Text = CSlanguage.Menu_TextBoxPlaceHolder_Moveable_1Normal
    contextMenuItemMoveable.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Moveable_3ToolTipNormal
    ' The Sizeable item mirrors the Moveable one: its handler sets Sizeable to the opposite of the
    ' tick and turns Moveable off when Sizeable ends up True. With Sizeable on, Right on a box 100
    ' pixels wide gives Width 101, and Up on a box 20 pixels high gives Height 19, each shown in
    ' MeToolTip for 1000 ms.
    contextMenuItemSizeable.Text = CSlanguage.Menu_TextBoxPlaceHolder_Sizeable_1Normal
    contextMenuItemSizeable.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Sizeable_3ToolTipNormal
    ' The Delete handler only sets Visible to False. Tag, Text, position, size and child controls
    ' stay as they were, so setting Visible back to True brings the box back unchanged.
    contextMenuItemDelete.Text = CSlanguage.Menu_TextBoxPlaceHolder_Delete_1Normal
    contextMenuItemDelete.ToolTipText = CSlanguage.Menu_TextBoxPlaceHolder_Delete_3ToolTipNormal


    ' Each Case stores the caption in Tag and passes the tooltip text to MeToolTip. SetToolTip
    ' replaces any earlier text for the same control, so repeated calls do not stack tooltips. A
    ' kind that is not listed keeps its previous Tag and tooltip.
    Select Case Me.PlaceHolderCharacter

      'Allgemein
      Case enumPlaceHolderCharacter.Label
        ' Only this kind honours setLabelDescription. With False, Tag keeps its current value,
        ' so a caption already stored on a plain label survives a language change. Every other
        ' kind overwrites Tag on each call. The label text comes from a txt_ entry used as a
        ' plain string, while its tooltip comes from a Text_ entry.
        If setLabelDescription = True Then Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Label_1Normal Else Me.Tag = Me.Tag
        ' Two kinds of language entry appear below. One is a paired Text_..._1Normal /
        ' Text_..._3ToolTipNormal set of strings. The other is a txt_... entry whose .Text and
        ' .TooltipText give both parts. Which one a Case uses follows from the entry CSlanguage
        ' offers.
        ' DocumentSumVolume uses paired strings, and DocumentReason uses a
        ' txt_ entry.
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Label_3ToolTipNormal)
      ' LabelCurrency assigns its txt_..._1Normal member to Tag directly, not through .Text, so
      ' that member is used as a plain string, as for Label. Its tooltip comes from the
      ' Text_..._3ToolTipNormal member, so the two parts of this kind come from differently
      ' prefixed members.
      Case enumPlaceHolderCharacter.LabelCurrency
        ' Unlike Label, this kind always overwrites Tag, whatever setLabelDescription
        ' says.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_LabelCurrency_1Normal
        ' The hint is attached to the text box itself. It shows wherever the pointer rests on the
        ' box, and Me_LostFocus closes an open hint on leaving through MeToolTip.Hide(Me).
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_LabelCurrency_3ToolTipNormal)
      ' From here on each caption Case works the same way. Tag gets a caption string and
      ' SetToolTip gets the hint; after the Select, the Text = Tag copy shows the caption in the
      ' box. In edit mode EditableChanged copies Tag into Text once more through CStr, for every
      ' kind except Label.
      Case enumPlaceHolderCharacter.MatchCode
        ' Language key names do not always match the kind name: this kind reads the MatchCode
        ' entries. A search of CSlanguage by kind name will miss such entries, so the Case is
        ' the place to look up the key.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_MatchCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_MatchCode_3ToolTipNormal)
      ' Company1, Company2 and Company3 each read the Text_ pair with their own number. For
      ' example, Company2 sets Tag to Text_TextBoxPlaceHolder_Company2_1Normal and takes its hint
      ' from Text_TextBoxPlaceHolder_Company2_3ToolTipNormal.
      Case enumPlaceHolderCharacter.Company1
        ' FirmSingle, FirmSingle2 and FirmSingle3 read the Company1, Company2 and Company3
        ' entries in that order.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Company1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Company1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Company2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Company2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Company2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Company3
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Company3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Company3_3ToolTipNormal)
      ' Street, Postcode, City and State form the plain address kinds. Each reads a Text_ pair
      ' with the same word after TextBoxPlaceHolder_, and none of them adds a picture or a
      ' rich-text area.
      Case enumPlaceHolderCharacter.Street
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Street_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Street_3ToolTipNormal)
      ' Visual Basic identifiers ignore case, so the member written PostCode here is the same
      ' member however CSlanguage capitalises it. Only a case-sensitive text search tells the
      ' spellings Postcode and PostCode apart.
      Case enumPlaceHolderCharacter.Postcode
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_PostCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_PostCode_3ToolTipNormal)
      Case enumPlaceHolderCharacter.City
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_City_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_City_3ToolTipNormal)
      ' State, StateIdentifier and FederalState each read their own pair, so the three kinds can
      ' carry three different captions and hints.
      Case enumPlaceHolderCharacter.State
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_State_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_State_3ToolTipNormal)
      Case enumPlaceHolderCharacter.StateIdentifier
        ' AdressMainLand reads the StateIdentifier entries, AdressMainareaCode below reads
        ' FederalState, and AdressMainState above reads State.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_StateIdentifier_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_StateIdentifier_3ToolTipNormal)
      ' FederalState reads the FederalState pair. Like the other plain kinds, it changes only Tag
      ' and the hint on the box.
      Case enumPlaceHolderCharacter.FederalState
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_FederalState_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_FederalState_3ToolTipNormal)
      ' The three last-contact kinds read Text_ pairs whose names repeat the kind name after
      ' TextBoxPlaceHolder_: LastContactDate, LastContactCharacter and LastContactGroundCharacter.
      Case enumPlaceHolderCharacter.LastContactDate
        ' LastContactDate reads the LastContactDate entries. ContactCharacter and
        ' CharacterGround read LastContactCharacter and LastContactGroundCharacter.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_LastContactDate_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_LastContactDate_3ToolTipNormal)
      Case enumPlaceHolderCharacter.LastContactCharacter
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_LastContactCharacter_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_LastContactCharacter_3ToolTipNormal)
      Case enumPlaceHolderCharacter.LastContactGroundCharacter
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_LastContactGroundCharacter_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_LastContactGroundCharacter_3ToolTipNormal)
      ' Selection reads the Selection pair. It is the last general kind with Text_ pairs before
      ' the distributor-info kinds switch to txt_ members.
      Case enumPlaceHolderCharacter.Selection
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Selection_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Selection_3ToolTipNormal)

      ' The distributor kinds read the Customer_DistributorInfo entries. The three OtherInfo
      ' kinds match one to one by number.
      Case enumPlaceHolderCharacter.CustomerDistributorInfoBlock_Distributor
        ' For a txt_ member, .Text supplies the caption and .TooltipText the hint. Both are read
        ' from the same member, so the caption and hint of one kind never come from two different
        ' entries.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_Distributor.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_Distributor.TooltipText)
      ' CustomerType reads the distributor-info CustomerType member through .Text and
      ' .TooltipText, like the Distributor kind above.
      Case enumPlaceHolderCharacter.CustomerDistributorInfoBlock_CustomerType
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_CustomerType.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_CustomerType.TooltipText)
      ' This CustomerNumber belongs to the distributor-info block. The association and agent
      ' blocks further down each have their own CustomerNumber kind and member.
      Case enumPlaceHolderCharacter.CustomerDistributorInfoBlock_CustomerNumber
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_CustomerNumber.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_CustomerNumber.TooltipText)
      ' OtherInfo1 to OtherInfo3 of the distributor-info block read the
      ' Customer_DistributorInfo_OtherInfo member with the same digit. They are separate from the
      ' OtherInfo kinds of the customer, distributor, agent, association, object and user modules
      ' further down.
      Case enumPlaceHolderCharacter.CustomerDistributorInfoBlock_OtherInfo1
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.CustomerDistributorInfoBlock_OtherInfo2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.CustomerDistributorInfoBlock_OtherInfo3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_OtherInfo3.TooltipText)
      Case enumPlaceHolderCharacter.CustomerDistributorInfoBlock_HvAufSumVj
        ' The HighestSum kinds read the HvAufSum entries and the CreditSum kinds the HvRgSum
        ' entries. The Vj kinds take the ...Vj entries and the kinds without Vj take the ...Lfd
        ' entries.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvAufSumVj.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvAufSumVj.TooltipText)
      ' The Lfd kinds read the ...Lfd members and the Vj kinds the ...Vj members, so four Cases
      ' cover HvAufSum and HvRgSum for the two suffixes.
      Case enumPlaceHolderCharacter.CustomerDistributorInfoBlock_HvAufSumLfd
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvAufSumLfd.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvAufSumLfd.TooltipText)
      Case enumPlaceHolderCharacter.CustomerDistributorInfoBlock_HvRgSumVj
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvRgSumVj.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvRgSumVj.TooltipText)
      Case enumPlaceHolderCharacter.CustomerDistributorInfoBlock_HvRgSumLfd
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvRgSumLfd.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DistributorInfo_HvRgSumLfd.TooltipText)
      ' ContactPersonBlock reads txt_TextBoxPlaceHolder_ContactPersonBlock, a member whose name
      ' keeps the TextBoxPlaceHolder part.
      Case enumPlaceHolderCharacter.ContactPersonBlock
        ' The contact-person block and its phone, cellphone, fax and e-mail kinds read
        ' ContactPersonBlock entries. Contact_Cellphone reads the Handy entry and Contact_Email
        ' the EMail entry.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_ContactPersonBlock.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_ContactPersonBlock.TooltipText)
      Case enumPlaceHolderCharacter.ContactPerson_Phone_Block
        ' The four contact-person communication kinds read members named
        ' txt_ContactPersonBlock_..., without the TextBoxPlaceHolder part that the block's own
        ' member carries. A search for TextBoxPlaceHolder alone therefore misses them.
        Me.Tag = CSlanguage.txt_ContactPersonBlock_Phone.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_ContactPersonBlock_Phone.TooltipText)
      Case enumPlaceHolderCharacter.ContactPerson_Handy_Block
        Me.Tag = CSlanguage.txt_ContactPersonBlock_Handy.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_ContactPersonBlock_Handy.TooltipText)
      Case enumPlaceHolderCharacter.ContactPerson_Fax_Block
        Me.Tag = CSlanguage.txt_ContactPersonBlock_Fax.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_ContactPersonBlock_Fax.TooltipText)
      Case enumPlaceHolderCharacter.ContactPerson_EMail_Block
        Me.Tag = CSlanguage.txt_ContactPersonBlock_EMail.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_ContactPersonBlock_EMail.TooltipText)
      ' MainId has its own txt_ member. Like every caption Case, its caption reaches the box only
      ' through the Text = Tag copy after the Select.
      Case enumPlaceHolderCharacter.MainId
        ' MainId reads txt_TextBoxPlaceHolder_MainId. The association and agent kinds below each
        ' have their own CustomerNumber entry and do not share the distributor's.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_MainId.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_MainId.TooltipText)
      ' The association block and the agent block have two Cases each, a name and a
      ' CustomerNumber, all read through .Text and .TooltipText.
      Case enumPlaceHolderCharacter.CustomerAssociationInfoBlock_Association
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_AssociationInfo_Association.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_AssociationInfo_Association.TooltipText)
      Case enumPlaceHolderCharacter.CustomerAssociationInfoBlock_CustomerNumber
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_AssociationInfo_CustomerNumber.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_AssociationInfo_CustomerNumber.TooltipText)
      Case enumPlaceHolderCharacter.CustomerAgentInfoBlock_Agent
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_AgentInfo_Agent.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_AgentInfo_Agent.TooltipText)
      Case enumPlaceHolderCharacter.CustomerAgentInfoBlock_CustomerNumber
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_AgentInfo_CustomerNumber.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_AgentInfo_CustomerNumber.TooltipText)
      ' This kind sets only Tag and the hint on the box. It leaves DocumentBillStatus and the
      ' child controls as they are.
      Case enumPlaceHolderCharacter.CustomerDunningStatus
        ' Customer_DunningStatus is a plain text kind. Only the Picture variant below adds
        ' pictures.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DunningStatus.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_DunningStatus.TooltipText)
      ' The _Visual kind builds its display around tmpPicStatus. The caption still goes to Tag,
      ' but the hint sits on the picture, and the image comes from the DocumentBillStatus setter,
      ' which picks one of the CSGroundControlStyles status images.
      Case enumPlaceHolderCharacter.CustomerDunningStatus_Visual
        ' Tag still receives a caption, and the Text = Tag copy puts it into the box. The status
        ' picture, docked to fill after the Select, is drawn over the client area.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_DunningStatus_Visual.Text
        ' For this kind the tooltip is attached to tmpPicStatus, not to the text box. The hint
        ' appears only when the pointer rests on that picture, and the text box keeps whatever
        ' tooltip it had before.
        MeToolTip.SetToolTip(tmpPicStatus, CSlanguage.txt_TextBoxPlaceHolder_Customer_DunningStatus_Visual.TooltipText)

        ' The three images and tmpPicLink.Tag are those of the last-contact link. After this
        ' Case, tmpPicLink carries the same Tag value and the same images as it does for
        ' LinkLastContact.
        _PicEnabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Enabled
        _PicDisabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Disabled
        ' tmpPicLink_MouseDown shows _PicActive and raises Link_Click while Editable is False;
        ' tmpPicLink_MouseUp then puts _PicEnabled back.
        _PicActive = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Clicked
        ' Right after this the picture is added and DocumentBillStatus is set. That setter calls
        ' Controls.Clear, so tmpPicLink leaves the box again and tmpPicStatus becomes the only
        ' child. It shows the Status_None image, because NoneGranted matches none of the listed
        ' states and falls to Case Else. Me_MouseDown then finds no tmpPicLink, so a press on this
        ' kind raises no Link_Click.
        tmpPicLink.Tag = enumPlaceHolderCharacter.LinkLastContact

        ' tmpPicLink is one instance shared by all link kinds. It becomes a child of this text
        ' box here, and its position and size are set once the Select has run.
        Me.Controls.Add(tmpPicLink)
        ' Within this method only this kind sets DocumentBillStatus. It is set to NoneGranted on
        ' every call, including a call made only to change the language.
        DocumentBillStatus = enumDocumentBillStatus.NoneGranted

      ' Order sums and billing sums give six Cases, each reading the Text_ pair with the same
      ' name. For example, Billing_BillingSumNetPY1 reads
      ' Text_TextBoxPlaceHolder_Billing_BillingSumNetPY1_1Normal for its caption.
      Case enumPlaceHolderCharacter.Billing_OrderSumNetCY
        ' The billing and agency sums come in CY, PY1 and PY2 triples, and each kind reads the
        ' entry with the same suffix. Another period would need its own Case and its own
        ' language entries.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetCY_1Normal
        ' The hint goes onto the box itself, as for every billing and commercial-agency sum.
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetCY_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Billing_OrderSumNetPY1
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Billing_OrderSumNetPY2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_OrderSumNetPY2_3ToolTipNormal)
      ' The billing-sum kinds sit beside the order-sum kinds and differ only in the middle word of
      ' both the kind and the member name.
      Case enumPlaceHolderCharacter.Billing_BillingSumNetCY
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetCY_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetCY_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Billing_BillingSumNetPY1
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Billing_BillingSumNetPY2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Billing_BillingSumNetPY2_3ToolTipNormal)

      ' The offering sums read txt_ members through .Text and .TooltipText, while the order and
      ' billing sums just above read Text_ string pairs. A new offering period therefore needs a
      ' txt_ member, not a pair.
      Case enumPlaceHolderCharacter.Billing_OfferingSumNetCY
        ' The offering kinds read the OfferingSumNet entries, with the same CY, PY1 and PY2
        ' suffixes.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetCY.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetCY.TooltipText)
      Case enumPlaceHolderCharacter.Billing_OfferingSumNetPY1
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY1.TooltipText)
      Case enumPlaceHolderCharacter.Billing_OfferingSumNetPY2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Billing_OfferingSumNetPY2.TooltipText)

      ' The commercial-agency order and billing sums follow the billing pattern exactly, with
      ' CommercialAgency_ in place of Billing_ in both the kind and the member names.
      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumNetCY
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetCY_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetCY_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumNetPY1
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumNetPY2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_OrderSumNetPY2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumNetCY
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetCY_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetCY_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumNetPY1
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumNetPY2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CommercialAgency_BillingSumNetPY2_3ToolTipNormal)

      ' The provision members put an underscore before the suffix. For example, the kind
      ' CommercialAgency_OrderSumAgencyProvisionPY1 reads ..._OrderSumAgencyProvision_PY1, unlike
      ' the sum kinds above, where the suffix follows directly.
      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumAgencyProvisionCY
        ' Agency provision has two triples, one for OrderSum and one for BillingSum. Each kind
        ' reads the entry with the same block and suffix.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_CY.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_CY.TooltipText)
      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumAgencyProvisionPY1
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY1.TooltipText)
      Case enumPlaceHolderCharacter.CommercialAgency_OrderSumAgencyProvisionPY2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_OrderSumAgencyProvision_PY2.TooltipText)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumAgencyProvisionCY
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_CY.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_CY.TooltipText)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumAgencyProvisionPY1
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY1.TooltipText)
      Case enumPlaceHolderCharacter.CommercialAgency_BillingSumAgencyProvisionPY2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_CommercialAgency_BillingSumAgencyProvision_PY2.TooltipText)

      ' The three reminder kinds read Text_ pairs named after the kind: ReminderDateTime,
      ' ReminderGroundCharacter and ReminderCharacter. They are separate from the DocumentReminder
      ' kinds in the document block.
      Case enumPlaceHolderCharacter.ReminderDateTime
        ' ReminderDate reads the ReminderDateTime entries.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ReminderDateTime_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ReminderDateTime_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ReminderGroundCharacter
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ReminderGroundCharacter_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ReminderGroundCharacter_3ToolTipNormal)
      Case enumPlaceHolderCharacter.ReminderCharacter
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ReminderCharacter_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ReminderCharacter_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CurrentYear
        ' CurrentYear, PreviousYear1 and PreviousYear2 are caption-only kinds with no link or
        ' picture.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CurrentYear_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CurrentYear_3ToolTipNormal)
      ' PreviousYear1 and PreviousYear2 read the pair with their own digit, the same shape as
      ' CurrentYear.
      Case enumPlaceHolderCharacter.PreviousYear1
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_PreviousYear1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_PreviousYear1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.PreviousYear2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_PreviousYear2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_PreviousYear2_3ToolTipNormal)
      ' No Case in this method removes a child control. The only removal it brings about is the
      ' Controls.Clear inside the DocumentBillStatus setter, reached from the _Visual kind.
      Case enumPlaceHolderCharacter.LinkLastContact
        ' Link kinds still put a caption into Tag, and the Text = Tag copy shows it. tmpPicLink,
        ' placed at (0, 0) after the Select, covers the top-left part of that text.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_LinkLastContact_1Normal
        ' For link kinds the tooltip goes on tmpPicLink, so only the link picture shows it. The
        ' text box's own tooltip is left as it was.
        MeToolTip.SetToolTip(tmpPicLink, CSlanguage.Text_TextBoxPlaceHolder_LinkLastContact_3ToolTipNormal)

        ' _PicEnabled, _PicDisabled and _PicActive hold the three images of the link kind chosen
        ' here. Each link kind overwrites all three, so after a change of kind none of the old
        ' kind's images remain.
        _PicEnabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Enabled
        _PicDisabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Disabled
        ' _PicActive is the image tmpPicLink_MouseDown shows while the button is held outside edit
        ' mode. _PicEnabled returns on release.
        _PicActive = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_LastContact.Clicked
        ' tmpPicLink.Tag carries the link kind, so code holding only the picture can tell the
        ' links apart.
        tmpPicLink.Tag = enumPlaceHolderCharacter.LinkLastContact

        ' Once tmpPicLink is a child, Me_MouseDown and Me_MouseUp pass presses anywhere on the box
        ' to the picture's handlers, because they only check Me.Contains(tmpPicLink).
        Me.Controls.Add(tmpPicLink)

      ' LinkReminder uses a Text_ pair for its caption, like LinkLastContact, and puts its hint on
      ' tmpPicLink, not on the box.
      Case enumPlaceHolderCharacter.LinkReminder
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_LinkReminder_1Normal
        MeToolTip.SetToolTip(tmpPicLink, CSlanguage.Text_TextBoxPlaceHolder_LinkReminder_3ToolTipNormal)

        ' The reminder link takes its three images from img_PlaceHolder_ClickLink_Reminder and
        ' its picture is later sized 16 x 16.
        _PicEnabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Reminder.Enabled
        _PicDisabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Reminder.Disabled
        _PicActive = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Reminder.Clicked
        ' Link_Click passes Me as sender, so a listener can tell the three links apart through the
        ' sender's PlaceHolderCharacter.
        tmpPicLink.Tag = enumPlaceHolderCharacter.LinkReminder

        Me.Controls.Add(tmpPicLink)

      ' Unlike the other two link kinds, LinkCommunication reads a txt_ member, so its caption and
      ' hint come through .Text and .TooltipText.
      Case enumPlaceHolderCharacter.LinkCommunication
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_LinkCommunication.Text
        MeToolTip.SetToolTip(tmpPicLink, CSlanguage.txt_TextBoxPlaceHolder_LinkCommunication.TooltipText)

        ' The communication link takes its images from img_PlaceHolder_ClickLink_Communication.
        ' It is the only link whose picture is later sized 32 x 32.
        _PicEnabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Communication.Enabled
        _PicDisabled = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Communication.Disabled
        _PicActive = TextBoxPlaceHolderStyle.img_PlaceHolder_ClickLink_Communication.Clicked
        tmpPicLink.Tag = enumPlaceHolderCharacter.LinkCommunication

        ' The 32 x 32 size set after the Select applies to this picture. At (0, 0) it covers the
        ' first 32 pixels of the box in each direction, so a box lower than 32 pixels shows only
        ' part of it.
        Me.Controls.Add(tmpPicLink)

      Case enumPlaceHolderCharacter.StandardPhone
        ' The standard communication kinds are caption-only. StandardHandy reads the
        ' StandardHandy entries under that name.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardPhone_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardPhone_3ToolTipNormal)
      ' StandardHandy, StandardFax, StandardEMail and StandardInternet read their
      ' Communication_Standard pairs in the same way as StandardPhone, and all five put the hint
      ' on the box.
      Case enumPlaceHolderCharacter.StandardHandy
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardHandy_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardHandy_3ToolTipNormal)
      Case enumPlaceHolderCharacter.StandardFax
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardFax_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardFax_3ToolTipNormal)
      Case enumPlaceHolderCharacter.StandardEMail
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardEMail_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardEMail_3ToolTipNormal)
      Case enumPlaceHolderCharacter.StandardInternet
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardInternet_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Communication_StandardInternet_3ToolTipNormal)


      'Modul Kunden
      Case enumPlaceHolderCharacter.CustomerMainType
        ' In the customer module, Customer_Tree reads the Category entries, Customer_Identifiers
        ' reads Identifier, and Customer_ContactInformation reads ContactInfo.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_MainType_1Normal
        ' The customer kinds put an underscore after Customer in their member names. For example,
        ' CustomerMainType takes its hint from
        ' Text_TextBoxPlaceHolder_Customer_MainType_3ToolTipNormal.
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_MainType_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerSince
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Since_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Since_3ToolTipNormal)
      ' CustomerNumber reads Customer_Number. It does not share a member with the distributor,
      ' association or agent CustomerNumber kinds, each of which has its own txt_ member.
      Case enumPlaceHolderCharacter.CustomerNumber
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Number_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Number_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerDebitorNumber
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_DebitorNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_DebitorNumber_3ToolTipNormal)
      ' CustomerLock reads the Customer_Lock pair. Only the caption and hint change; no picture
      ' marks the lock.
      Case enumPlaceHolderCharacter.CustomerLock
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Lock_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Lock_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerTrade
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Trade_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Trade_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerGroup
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Group_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Group_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerCategory
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Category_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Category_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerIdentifier
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Identifier_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Identifier_3ToolTipNormal)
      ' CustomerTour and CustomerTourSort read separate pairs, Customer_Tour and
      ' Customer_TourSort, so the two kinds can carry different captions.
      Case enumPlaceHolderCharacter.CustomerTour
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Tour_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Tour_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerTourSort
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_TourSort_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_TourSort_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerContactInfo
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_ContactInfo_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_ContactInfo_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerContactFrequency
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_ContactFrequency_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_ContactFrequency_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerOtherInfo1
        ' The customer OtherInfo kinds read txt_ entries, unlike the Text_ pairs around them.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo1.Text
        ' The customer OtherInfo members are txt_ objects, so both the caption and the hint come
        ' from the member with the same digit.
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.CustomerOtherInfo2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.CustomerOtherInfo3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Customer_OtherInfo3.TooltipText)
      Case enumPlaceHolderCharacter.CustomerDistance
        ' The enumeration member is named Cutomer_Distance, while its language entries are named
        ' Customer_Distance.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_Distance_1Normal
        ' The member CustomerDistance reads is Text_TextBoxPlaceHolder_Customer_Distance,
        ' following the Customer_ pattern of the kinds above.
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_Distance_3ToolTipNormal)
      Case enumPlaceHolderCharacter.CustomerSalesArea
        ' Customer_SalesDepartement reads the SalesArea entries and Customer_TraderDepartement
        ' reads TradingArea.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_SalesArea_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_SalesArea_3ToolTipNormal)
      ' CustomerTradingArea reads the Customer_TradingArea pair, the counterpart of the SalesArea
      ' pair in the Case before.
      Case enumPlaceHolderCharacter.CustomerTradingArea
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Customer_TradingArea_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Customer_TradingArea_3ToolTipNormal)


      Case enumPlaceHolderCharacter.CorporationForm
        ' The company data kinds (corporation form, owners, register, tax numbers) match their
        ' entries one to one by name.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_CorporationForm_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_CorporationForm_3ToolTipNormal)
      ' Owner1 and Owner2 each read the pair with their own digit.
      Case enumPlaceHolderCharacter.Owner1
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Owner1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Owner1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Owner2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_Owner2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_Owner2_3ToolTipNormal)
      ' RegisterJustice and RegisterNumber read separate pairs, so the court and the number can
      ' carry different captions.
      Case enumPlaceHolderCharacter.RegisterJustice
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_RegisterJustice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_RegisterJustice_3ToolTipNormal)
      Case enumPlaceHolderCharacter.RegisterNumber
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_RegisterNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_RegisterNumber_3ToolTipNormal)
      ' SalesTaxIdentificationNumber and TaxNumber read separate pairs, so the two tax fields get
      ' different captions.
      Case enumPlaceHolderCharacter.SalesTaxIdentificationNumber
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_SalesTaxIdentificationNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_SalesTaxIdentificationNumber_3ToolTipNormal)

      Case enumPlaceHolderCharacter.TaxNumber
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_TaxNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_TaxNumber_3ToolTipNormal)

      'Modul Händler
      Case enumPlaceHolderCharacter.DistributorOtherInfo1
        ' Distributor, agent, association, object and user each have three OtherInfo kinds.
        ' Number n reads the OtherInfo entry with the same number within its own module.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo1.Text
        ' Each module's OtherInfo members are separate txt_ objects. Distributor_OtherInfo1 and
        ' Customer_OtherInfo1 can therefore carry different captions, although both kinds end in
        ' OtherInfo1.
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.DistributorOtherInfo2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.DistributorOtherInfo3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Distributor_OtherInfo3.TooltipText)

      Case enumPlaceHolderCharacter.AgentOtherInfo1
        ' The agent OtherInfo kinds read the Agent_OtherInfo members with the same digit.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.AgentOtherInfo2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.AgentOtherInfo3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Agent_OtherInfo3.TooltipText)

      'Modul Verein
      Case enumPlaceHolderCharacter.AssociationOtherInfo1
        ' The association OtherInfo kinds read the Association_OtherInfo members with the same
        ' digit.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.AssociationOtherInfo2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.AssociationOtherInfo3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Association_OtherInfo3.TooltipText)

      'Modul Objekte
      Case enumPlaceHolderCharacter.ObjectOtherInfo1
        ' The object OtherInfo kinds read the Object_OtherInfo members with the same digit.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.ObjectOtherInfo2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.ObjectOtherInfo3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Object_OtherInfo3.TooltipText)

      'Userdaten
      Case enumPlaceHolderCharacter.UserOtherInfo1
        ' The user OtherInfo kinds close the five module blocks. The fifteen OtherInfo Cases from
        ' distributor to user all read .Text and .TooltipText.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo1.TooltipText)
      Case enumPlaceHolderCharacter.UserOtherInfo2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo2.TooltipText)
      Case enumPlaceHolderCharacter.UserOtherInfo3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_User_OtherInfo3.TooltipText)

      'Modul Artikel
      Case enumPlaceHolderCharacter.Article_Description1
        ' The article module uses paired Text_ entries. Most kinds match their entries by name.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription1_1Normal
        ' The article kinds drop the underscore after Article in their member names:
        ' Article_Description1 reads Text_TextBoxPlaceHolder_ArticleDescription1_1Normal.
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_Description2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_Description3
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleDescription3_3ToolTipNormal)
      ' Article_Id reads the ArticleId pair and Article_Number the ArticleNumber pair, both Text_
      ' strings.
      Case enumPlaceHolderCharacter.Article_Id
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleId_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleId_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_Number
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleNumber_3ToolTipNormal)
      ' Article_NumberDistributor reads the ArticleDistributorNumber pair, with the two words in
      ' the opposite order to the kind name.
      Case enumPlaceHolderCharacter.Article_NumberDistributor
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleDistributorNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleDistributorNumber_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_Code
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleCode_3ToolTipNormal)
      ' Article_Marked reads ArticleMarked. As with every plain caption kind, nothing here changes
      ' the child controls.
      Case enumPlaceHolderCharacter.Article_Marked
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleMarked_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleMarked_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_DistributorMatchCode
        ' ArticleDistributorMatchCodeNumber reads the ArticleDistributorMatchCode entries.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleDistributorMatchCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleDistributorMatchCode_3ToolTipNormal)
      ' Article_Category and Article_Since read ArticleCategory and ArticleSince.
      Case enumPlaceHolderCharacter.Article_Category
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleCategory_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleCategory_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_Since
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSince_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSince_3ToolTipNormal)
      ' Article_SalesTax reads the ArticleSalesTax pair.
      Case enumPlaceHolderCharacter.Article_SalesTax
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesTax_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesTax_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_AllowedForCashDiscount
        ' The three Allowed kinds read Text_..._1Normal entries.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForCashDiscount_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForCashDiscount_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_AllowedForReduction
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForReduction_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForReduction_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_AllowedForAddition
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForAddition_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAllowedForAddition_3ToolTipNormal)
      ' The three account kinds, Inland, Overseas and Europe, read the matching ArticleAccount
      ' pairs.
      Case enumPlaceHolderCharacter.Article_AccountInland
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountInland_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountInland_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_AccountOverseas
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountOverseas_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountOverseas_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_AccountEurope
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountEurope_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleAccountEurope_3ToolTipNormal)
      ' Article_CostCentre, Article_Character and Article_ProductType each read the pair named
      ' after them without the underscore.
      Case enumPlaceHolderCharacter.Article_CostCentre
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleCostCentre_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleCostCentre_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_Character
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleCharacter_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleCharacter_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_ProductType
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleProductType_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleProductType_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_BaseInfoNetPrice
        ' The BaseInfo and SalesInfo blocks mirror each other: unit, weight, volume, price unit,
        ' covering box, inner packages 1 to 3 with their weights, and package code. BaseInfo
        ' adds NetPrice; SalesInfo adds GrossPrice and RecommendedRetailPrice. Both have
        ' CostPrice.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoNetPrice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoNetPrice_3ToolTipNormal)
      ' Article_BaseInfoCostPrice and Article_SalesInfoCostPrice read separate pairs, so the two
      ' cost-price captions can differ.
      Case enumPlaceHolderCharacter.Article_BaseInfoCostPrice
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoCostPrice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoCostPrice_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_BaseInfoUnit
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoUnit_3ToolTipNormal)
      ' WeightUnit and WeightArticle are separate kinds with separate pairs, as are VolumeUnit and
      ' VolumeArticle below.
      Case enumPlaceHolderCharacter.Article_BaseInfoWeightUnit
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_BaseInfoWeightArticle
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightArticle_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightArticle_3ToolTipNormal)

      Case enumPlaceHolderCharacter.Article_BaseInfoVolumeUnit
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_BaseInfoVolumeArticle
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeArticle_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoVolumeArticle_3ToolTipNormal)

      ' PriceUnit and CoveringBox read their BaseInfo pairs. The covering box has its own weight
      ' kind next.
      Case enumPlaceHolderCharacter.Article_BaseInfoPriceUnit
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoPriceUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoPriceUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_BaseInfoCoveringBox
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoCoveringBox_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoCoveringBox_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_BaseInfoWeightCoveringBox
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightCoveringBox_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightCoveringBox_3ToolTipNormal)
      ' Each of the three inner-package levels has a package kind followed by its weight kind,
      ' each reading the pair with the same level digit.
      Case enumPlaceHolderCharacter.Article_BaseInfoInnerPackages1
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_BaseInfoWeightInnerPackages1
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages1_3ToolTipNormal)

      Case enumPlaceHolderCharacter.Article_BaseInfoInnerPackages2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_BaseInfoWeightInnerPackages2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_BaseInfoInnerPackages3
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoInnerPackages3_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_BaseInfoWeightInnerPackages3
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoWeightInnerPackages3_3ToolTipNormal)
      ' PackageCode is the last BaseInfo Case.
      Case enumPlaceHolderCharacter.Article_BaseInfoPackageCode
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoPackageCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleBaseInfoPackageCode_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoCostPrice
        ' This is the SalesInfo counterpart of the BaseInfo block above, read from the SalesInfo
        ' entries.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoCostPrice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoCostPrice_3ToolTipNormal)
      ' GrossPrice appears only in the SalesInfo block. BaseInfo has NetPrice in its place.
      Case enumPlaceHolderCharacter.Article_SalesInfoGrossPrice
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoGrossPrice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoGrossPrice_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoUnit
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoWeightUnit
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoWeightArticle
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightArticle_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightArticle_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoVolumeUnit
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeUnit_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoVolumeArticle
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeArticle_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoVolumeArticle_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoPriceUnit
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoPriceUnit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoPriceUnit_3ToolTipNormal)

      Case enumPlaceHolderCharacter.Article_SalesInfoCoveringBox
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoCoveringBox_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoCoveringBox_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoWeightCoveringBox
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightCoveringBox_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightCoveringBox_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoInnerPackages1
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages1_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoWeightInnerPackages1
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages1_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages1_3ToolTipNormal)

      Case enumPlaceHolderCharacter.Article_SalesInfoInnerPackages2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoWeightInnerPackages2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoInnerPackages3
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoInnerPackages3_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoWeightInnerPackages3
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages3_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoWeightInnerPackages3_3ToolTipNormal)
      Case enumPlaceHolderCharacter.Article_SalesInfoPackageCode
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoPackageCode_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoPackageCode_3ToolTipNormal)
      ' RecommendedRetailPrice also appears only in the SalesInfo block, and it is the last
      ' article Case with a Text_ pair.
      Case enumPlaceHolderCharacter.Article_SalesInfoRecommendedRetailPrice
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoRecommendedRetailPrice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_ArticleSalesInfoRecommendedRetailPrice_3ToolTipNormal)

      Case enumPlaceHolderCharacter.Article_StockInfo_Stock
        ' The stock kinds read txt_ entries named after the kind.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Stock.Text
        ' The stock members drop the Info from StockInfo: Article_StockInfo_Stock reads
        ' txt_TextBoxPlaceHolder_Article_Stock_Stock.
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Stock.TooltipText)
      Case enumPlaceHolderCharacter.Article_StockInfo_DeliveryTime
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_DeliveryTime.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_DeliveryTime.TooltipText)
      Case enumPlaceHolderCharacter.Article_StockInfo_ReorderLevel
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_ReorderLevel.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_ReorderLevel.TooltipText)
      Case enumPlaceHolderCharacter.Article_StockInfo_PreferentialOrderSize
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_PreferentialOrderSize.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_PreferentialOrderSize.TooltipText)
      Case enumPlaceHolderCharacter.Article_StockInfo_StockGroundHall
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_StockGroundHall.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_StockGroundHall.TooltipText)
      Case enumPlaceHolderCharacter.Article_StockInfo_StockGroundCorridor
        ' Article_Stock_StockGroundLane reads the StockGroundCorridor entries.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_StockGroundCorridor.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_StockGroundCorridor.TooltipText)
      Case enumPlaceHolderCharacter.Article_StockInfo_ShelfSpace
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_ShelfSpace.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_ShelfSpace.TooltipText)
      ' MaximalInventory and Standard read Article_Stock members of the same name and close the
      ' stock-info group.
      Case enumPlaceHolderCharacter.Article_StockInfo_MaximalInventory
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_MaximalInventory.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_MaximalInventory.TooltipText)
      Case enumPlaceHolderCharacter.Article_StockInfo_Standard
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Standard.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Standard.TooltipText)

      Case enumPlaceHolderCharacter.Article_Stock_Inventory_OpeningStock
        ' The inventory kinds each read an Inventory entry of the same name, with _Lot kept in
        ' the entry name.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_OpeningStock.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_OpeningStock.TooltipText)
      ' Booking, InwardGoodsMovement, Order, Delivery, Bill, Credit, Actual, Nominal and Aviable
      ' all end in _Lot in both the kind and the member name. Only OpeningStock has no _Lot.
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Booking_Lot
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Booking_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Booking_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_InwardGoodsMovement_Lot
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_InwardGoodsMovement_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_InwardGoodsMovement_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Order_Lot
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Order_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Order_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Delivery_Lot
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Delivery_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Delivery_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Bill_Lot
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Bill_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Bill_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Credit_Lot
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Credit_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Credit_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Actual_Lot
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Actual_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Actual_Lot.TooltipText)
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Nominal_Lot
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Nominal_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Nominal_Lot.TooltipText)
      ' Aviable is spelt the same way in the kind and in the member, so both names match when
      ' searched as written.
      Case enumPlaceHolderCharacter.Article_Stock_Inventory_Aviable_Lot
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Aviable_Lot.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Stock_Inventory_Aviable_Lot.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ValidSince
        ' The base price scale has five head kinds and ten steps of two kinds each, so it needs
        ' 25 Cases.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ValidSince.Text
        ' The base-scale head kinds are ValidSince, PriceCategory, DocumentNote, Info and Price,
        ' each reading the BasePriceScale member of the same name.
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ValidSince.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_PriceCategory
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_PriceCategory.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_PriceCategory.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_DocumentNote
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_DocumentNote.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_DocumentNote.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_Info
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_Info.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_Info.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_Price
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_Price.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_Price.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_1
        ' Step n reads ScaleFrom_n and ScalePrice_n.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_1.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_1
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_1.TooltipText)

      ' Steps 2 to 10 repeat step 1 with the digit changed in both the kind and the member. For
      ' example, ScalePrice_7 reads ..._BasePriceScale_ScalePrice_7.
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_2.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_2.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_3.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_3.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_4
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_4.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_4
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_4.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_5
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_5.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_5
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_5.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_6
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_6.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_6.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_6
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_6.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_6.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_7
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_7.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_7.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_7
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_7.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_7.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_8
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_8.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_8.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_8
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_8.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_8.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_9
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_9.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_9.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_9
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_9.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_9.TooltipText)

      ' Step 10 is the last base step. The digits carry no leading zero, so ScaleFrom_10 comes
      ' straight after ScaleFrom_9.
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScaleFrom_10
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_10.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScaleFrom_10.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_BasePriceScale_ScalePrice_10
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_10.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_BasePriceScale_ScalePrice_10.TooltipText)


      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ValidSince
        ' The sales price scale has six head kinds (GrossPrice is added) and ten steps of three
        ' kinds each, so it needs 36 Cases.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ValidSince.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ValidSince.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_PriceCategory
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_PriceCategory.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_PriceCategory.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_DocumentNote
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_DocumentNote.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_DocumentNote.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_Info
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_Info.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_Info.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_Price
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_Price.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_Price.TooltipText)
      ' GrossPrice is the sixth head kind and exists only in the sales scale.
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_GrossPrice
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_GrossPrice.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_GrossPrice.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_1
        ' Each sales step has ScaleFrom_n, ScalePrice_n and ScaleGrossPrice_n, and each reads
        ' the entry with the same step number.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_1.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_1
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_1.TooltipText)
      ' ScaleGrossPrice_n is the third member of each sales step. The base scale has no step
      ' member of that name.
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_1
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_1.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_2.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_2.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_2.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_3.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_3.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_3.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_4
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_4.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_4
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_4.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_4
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_4.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_5
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_5.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_5
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_5.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_5
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_5.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_6
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_6.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_6.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_6
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_6.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_6.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_6
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_6.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_6.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_7
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_7.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_7.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_7
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_7.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_7.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_7
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_7.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_7.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_8
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_8.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_8.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_8
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_8.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_8.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_8
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_8.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_8.TooltipText)

      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_9
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_9.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_9.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_9
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_9.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_9.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_9
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_9.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_9.TooltipText)

      ' Step 10 also closes the sales scale. Its three Cases read ScaleFrom_10, ScalePrice_10 and
      ' ScaleGrossPrice_10.
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleFrom_10
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_10.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleFrom_10.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScalePrice_10
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_10.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScalePrice_10.TooltipText)
      Case enumPlaceHolderCharacter.Article_Standard_SalesPriceScale_ScaleGrossPrice_10
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_10.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Article_Standard_SalesPriceScale_ScaleGrossPrice_10.TooltipText)

      'Document
      Case enumPlaceHolderCharacter.DocumentType
        ' The document kinds mix both entry styles. Check CSlanguage for the name before adding
        ' one.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentType_1Normal
        ' DocumentType through DocumentCustomerMark read Text_ pairs named after the kind, with
        ' the hint on the box.
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentType_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentDate
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentDate_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentDate_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentNumber
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentNumber_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentCustomerDate
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerDate_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerDate_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentCustomerNumber
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerNumber_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentCustomerMark
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerMark_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentCustomerMark_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentReason
        ' DocumentReason reads a txt_ entry. DocumentObject
        ' and DocumentSumNetFull below do the same.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentReason.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentReason.TooltipText)
      ' DocumentNumberFree and DocumentProcessNumber are separate from DocumentNumber and read
      ' their own pairs.
      Case enumPlaceHolderCharacter.DocumentNumberFree
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentNumberFree_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentNumberFree_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentProcessNumber
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentProcessNumber_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentProcessNumber_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentInPrintDate
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentInPrintDate_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentInPrintDate_3ToolTipNormal)
      ' DocumentNote is the document's own note kind. It is separate from the DocumentNote kinds
      ' of the two price scales, which read txt_ members.
      Case enumPlaceHolderCharacter.DocumentNote
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentNote_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentNote_3ToolTipNormal)
      ' DocumentDistributor, DocumentAgent, DocumentAgent2, DocumentAssociation and
      ' DocumentProject each read the pair named after them.
      Case enumPlaceHolderCharacter.DocumentDistributor
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentDistributor_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentDistributor_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentAgent
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentAgent_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentAgent_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentAgent2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentAgent2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentAgent2_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentAssociation
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentAssociation_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentAssociation_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentProject
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentProject_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentProject_3ToolTipNormal)
      ' DocumentObject reads a txt_ member, although the document kinds around it use Text_ pairs.
      Case enumPlaceHolderCharacter.DocumentObject
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentObject.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentObject.TooltipText)
      ' The three DocumentReminder kinds, Date, Time and Administrator, are separate from the
      ' ReminderDateTime group further up.
      Case enumPlaceHolderCharacter.DocumentReminderDate
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderDate_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderDate_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentReminderTime
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderTime_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderTime_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentReminderAdministrator
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderAdministrator_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentReminderAdministrator_3ToolTipNormal)
      ' PaymentPractice, DeliveryCondition and Dispatch read Text_ pairs named after the kind.
      Case enumPlaceHolderCharacter.DocumentPaymentPractice
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentPaymentPractice_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentPaymentPractice_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentDeliveryCondition
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentDeliveryCondition_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentDeliveryCondition_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentDispatch
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentDispatch_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentDispatch_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSum
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSum_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSum_3ToolTipNormal)
      ' DocumentSumAllowance and DocumentSumAllowance2 read separate pairs, matching the two
      ' percent kinds further down.
      Case enumPlaceHolderCharacter.DocumentSumAllowance
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAllowance_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAllowance_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumAllowance2
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAllowance2_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAllowance2_3ToolTipNormal)
      ' DocumentSumNet reads a Text_ pair, while DocumentSumNetFull below reads a txt_ member.
      Case enumPlaceHolderCharacter.DocumentSumNet
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumNet_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumNet_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumNetFull
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentSumNetFull.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentSumNetFull.TooltipText)
      Case enumPlaceHolderCharacter.DocumentSumTotal
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumTotal_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumTotal_3ToolTipNormal)
      ' DocumentSumAddition and DocumentSumReduction each read their own pair.
      Case enumPlaceHolderCharacter.DocumentSumAddition
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAddition_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAddition_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumReduction
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumReduction_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumReduction_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentIsCustomerPortalOrder
        ' The portal-order and percent kinds read txt_ entries.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentIsCustomerPortalOrder.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentIsCustomerPortalOrder.TooltipText)
      ' The three provision percent kinds and the two allowance percent kinds all read txt_
      ' members named after the kind.
      Case enumPlaceHolderCharacter.DocumentPercentAgencyProvision
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgencyProvision.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgencyProvision.TooltipText)
      Case enumPlaceHolderCharacter.DocumentPercentAgentProvision
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgentProvision.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgentProvision.TooltipText)
      Case enumPlaceHolderCharacter.DocumentPercentAgent2Provision
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgent2Provision.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAgent2Provision.TooltipText)
      Case enumPlaceHolderCharacter.DocumentPercentAllowance
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAllowance.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAllowance.TooltipText)
      Case enumPlaceHolderCharacter.DocumentPercentAllowance2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAllowance2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentPercentAllowance2.TooltipText)
      ' DocumentSumQualifyingForCashDiscount returns to a Text_ pair, as do the count, weight and
      ' volume sums after it.
      Case enumPlaceHolderCharacter.DocumentSumQualifyingForCashDiscount
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumQualifyingForCashDiscount_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumQualifyingForCashDiscount_3ToolTipNormal)
      ' The position count and the article count read separate pairs.
      Case enumPlaceHolderCharacter.DocumentSumCountPosition
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumCountPosition_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumCountPosition_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumCountArticle
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumCountArticle_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumCountArticle_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumWeight
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumWeight_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumWeight_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumVolume
        ' The entries are the Text_ pair ending in _1Normal.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumVolume_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumVolume_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentHeader
        ' DocumentHeader, DocumentFooter and Popup are the only kinds that add the rich-text
        ' area.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentHeader.Text
        ' The header's hint sits on the box, although _rtf, added below, covers the box except for
        ' the one-pixel margin.
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentHeader.TooltipText)

        ' This leaves a one-pixel margin on every side: a box of 200 x 100 gives a rich-text
        ' area of 198 x 98 at (1, 1). The size is taken from the box at the moment of this call.
        ' No Anchor or Dock is set here, so a later resize of the box does not resize _rtf.
        _rtf.Top = 1
        ' For a box 200 wide and 100 high, _rtf gets Left = 1 and Top = 1, so its top-left corner
        ' sits one pixel inside the box.
        _rtf.Left = 1
        ' Width and Height are read once, here. A box later widened from 200 to 260 keeps a
        ' 198-wide _rtf until SetLanguage runs again or EditableChanged re-adds the rich-text box.
        _rtf.Width = Me.Width - 2
        ' Height follows the same rule as Width: a box 100 high gives 98.
        _rtf.Height = Me.Height - 2
        ' Both shows each bar only when the content needs it. The horizontal bar also appears
        ' only while WordWrap on _rtf is False.
        _rtf.ScrollBars = RichTextBoxScrollBars.Both
        ' _rtf becomes a child of the text box and is drawn over the box's own client area,
        ' apart from the one-pixel margin.
        Me.Controls.Add(_rtf)

      ' The footer repeats the header's setup. EditableChanged applies the same one-pixel inset
      ' when it adds _rtf back on leaving edit mode, for the kinds its own Select lists.
      Case enumPlaceHolderCharacter.DocumentFooter
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentFooter.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentFooter.TooltipText)

        ' Same layout as the header. _rtf is a single field, so the header, footer and popup
        ' kinds all use one rich-text control and the settings made here.
        _rtf.Top = 1
        _rtf.Left = 1
        _rtf.Width = Me.Width - 2
        _rtf.Height = Me.Height - 2
        _rtf.ScrollBars = RichTextBoxScrollBars.Both
        ' After the Select, the Text = Tag copy raises TextChanged. Me_TextChanged fills _rtf only
        ' for the kinds listed in its own Select, loading Text as RTF when it starts with {\rtf or
        ' \rtf and as plain text otherwise.
        Me.Controls.Add(_rtf)

      ' Popup is the third kind that sets up _rtf. Its caption and hint come from
      ' txt_TextBoxPlaceHolder_Popup.
      Case enumPlaceHolderCharacter.Popup
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Popup.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Popup.TooltipText)

        ' Same rich-text setup as for header and footer, with the same one-pixel margin and the
        ' size taken at the time of the call.
        _rtf.Top = 1
        _rtf.Left = 1
        _rtf.Width = Me.Width - 2
        _rtf.Height = Me.Height - 2
        _rtf.ScrollBars = RichTextBoxScrollBars.Both
        ' Since _rtf is one field, a box switched between header, footer and popup keeps the same
        ' rich-text control and simply sets its bounds again.
        Me.Controls.Add(_rtf)

      Case enumPlaceHolderCharacter.DocumentCashDiscountDate1
        ' The cash-discount terms 1, 2 and Complete each have Date, Sum and DiscountAmount
        ' kinds. Each reads the entry with the same term suffix.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Date1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Date1.TooltipText)
      ' Sum1 and DiscountAmount1 follow Date1 and read the CashDiscount members with the suffix 1.
      Case enumPlaceHolderCharacter.DocumentCashDiscountSum1
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Sum1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Sum1.TooltipText)
      Case enumPlaceHolderCharacter.DocumentCashDiscountDiscountAmount1
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount1.TooltipText)

      Case enumPlaceHolderCharacter.DocumentCashDiscountDate2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Date2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Date2.TooltipText)
      Case enumPlaceHolderCharacter.DocumentCashDiscountSum2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Sum2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_Sum2.TooltipText)
      Case enumPlaceHolderCharacter.DocumentCashDiscountDiscountAmount2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmount2.TooltipText)

      ' The Complete term reads the members ending in Complete instead of a digit: DateComplete,
      ' SumComplete and DiscountAmountComplete.
      Case enumPlaceHolderCharacter.DocumentCashDiscountDateComplete
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DateComplete.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DateComplete.TooltipText)
      Case enumPlaceHolderCharacter.DocumentCashDiscountSumComplete
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_SumComplete.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_SumComplete.TooltipText)
      Case enumPlaceHolderCharacter.DocumentCashDiscountDiscountAmountComplete
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmountComplete.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CashDiscount_DiscountAmountComplete.TooltipText)

      Case enumPlaceHolderCharacter.DocumentIncomingPaymentsSum
        ' The incoming-payment, balance and adjust kinds are captions only. DocumentSumAdjust
        ' reads a txt_ entry.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentIncomingPaymentsSum_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentIncomingPaymentsSum_3ToolTipNormal)
      ' DocumentIncomingPaymentsCount reads its own Text_ pair, separate from the
      ' incoming-payments sum.
      Case enumPlaceHolderCharacter.DocumentIncomingPaymentsCount
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentIncomingPaymentsCount_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentIncomingPaymentsCount_3ToolTipNormal)
      ' DocumentAccountBalance reads a Text_ pair, unlike DocumentSumAdjust next.
      Case enumPlaceHolderCharacter.DocumentAccountBalance
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentAccountBalance_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentAccountBalance_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumAdjust
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentSumAdjust.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentSumAdjust.TooltipText)
      Case enumPlaceHolderCharacter.DocumentContainerDescription
        ' The container kinds read txt_ entries named after the kind.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerDescription.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerDescription.TooltipText)
      Case enumPlaceHolderCharacter.DocumentContainerInfo
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerInfo.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerInfo.TooltipText)
      Case enumPlaceHolderCharacter.DocumentContainerVolume
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolume.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolume.TooltipText)
      ' The free-volume sum and percent and the reserved percent read txt_ members named after the
      ' kind.
      Case enumPlaceHolderCharacter.DocumentContainerVolumeFreeSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeFreeSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeFreeSum.TooltipText)
      Case enumPlaceHolderCharacter.DocumentContainerVolumeFreePercent
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeFreePercent.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeFreePercent.TooltipText)
      Case enumPlaceHolderCharacter.DocumentContainerVolumeReservedPercent
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeReservedPercent.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_DocumentContainerVolumeReservedPercent.TooltipText)

      'Mahnwesen
      Case enumPlaceHolderCharacter.Document_Dunning_Date3
        ' The dunning kinds read Document_Dunning entries of the same name.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_Date3.Text
        ' Each dunning kind reads the member with the same suffix. For example,
        ' Document_Dunning_ToDunInfo reads txt_TextBoxPlaceHolder_Document_Dunning_ToDunInfo.
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_Date3.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_AdvocatDate
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_AdvocatDate.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_AdvocatDate.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_AdjustDate
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_AdjustDate.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_AdjustDate.TooltipText)
      ' ConsiderationReduction has three kinds, Date, Sum and Info, each reading its own member.
      Case enumPlaceHolderCharacter.Document_Dunning_ConsiderationReductionDate
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionDate.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionDate.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_ConsiderationReductionSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_ConsiderationReductionInfo
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionInfo.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ConsiderationReductionInfo.TooltipText)
      ' Document_Dunning_ToDun and its Info kind close the dunning group.
      Case enumPlaceHolderCharacter.Document_Dunning_ToDun
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ToDun.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ToDun.TooltipText)
      Case enumPlaceHolderCharacter.Document_Dunning_ToDunInfo
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ToDunInfo.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Dunning_ToDunInfo.TooltipText)

      'DFÜ
      Case enumPlaceHolderCharacter.Document_EDI_EDITransportType
        ' The EDI transport type reads Document_EDI_EDITransportType.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_EDI_EDITransportType.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_EDI_EDITransportType.TooltipText)

      Case enumPlaceHolderCharacter.Document_DesiredDelivery_Date
        ' The desired-delivery kinds are Date, CalendarWeek, Info and IsFixDate. The
        ' expected-delivery kinds further down have no IsFixDate.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_Date.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_Date.TooltipText)
      Case enumPlaceHolderCharacter.Document_DesiredDelivery_CalendarWeek
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_CalendarWeek.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_CalendarWeek.TooltipText)
      Case enumPlaceHolderCharacter.Document_DesiredDelivery_Info
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_Info.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_Info.TooltipText)
      ' IsFixDate is the fourth desired-delivery kind and reads its own member.
      Case enumPlaceHolderCharacter.Document_DesiredDelivery_IsFixDate
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_IsFixDate.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_DesiredDelivery_IsFixDate.TooltipText)

      Case enumPlaceHolderCharacter.Document_PositionBlock_ArticleName1
        ' The position-block article names read ArticleName1 and so on up to 5.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName1.TooltipText)
      Case enumPlaceHolderCharacter.Document_PositionBlock_ArticleName2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName2.TooltipText)
      Case enumPlaceHolderCharacter.Document_PositionBlock_ArticleName3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName3.TooltipText)
      Case enumPlaceHolderCharacter.Document_PositionBlock_ArticleName4
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName4.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName4.TooltipText)
      Case enumPlaceHolderCharacter.Document_PositionBlock_ArticleName5
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName5.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_ArticleName5.TooltipText)
      ' AccountingPeriod is the last position-block Case. It reads
      ' Document_PositionBlock_AccountingPeriod.
      Case enumPlaceHolderCharacter.Document_PositionBlock_AccountingPeriod
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_AccountingPeriod.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PositionBlock_AccountingPeriod.TooltipText)

      Case enumPlaceHolderCharacter.DocumentSumAgencyProvision
        ' The provision and gross-profit sums read Text_ pairs.
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgencyProvision_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgencyProvision_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumAgentProvision
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgentProvision_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgentProvision_3ToolTipNormal)
      Case enumPlaceHolderCharacter.DocumentSumAgent2Provision
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgent2Provision_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumAgent2Provision_3ToolTipNormal)
      ' DocumentSumGrossProfit reads a Text_ pair, like the three provision sums before it.
      Case enumPlaceHolderCharacter.DocumentSumGrossProfit
        Me.Tag = CSlanguage.Text_TextBoxPlaceHolder_DocumentSumGrossProfit_1Normal
        MeToolTip.SetToolTip(Me, CSlanguage.Text_TextBoxPlaceHolder_DocumentSumGrossProfit_3ToolTipNormal)

      Case enumPlaceHolderCharacter.Document_Address_Visitor_State
        ' The document address kinds shorten their names in the entries: VisitorAddress reads
        ' Visitor_..., and ShippingAddress_Company_1 reads Shipping_Company1. Billing follows
        ' the same pattern.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_State.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_State.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Visitor_Postcode
        ' The Postcode kinds of all four address blocks use members written PostCode. Visual Basic
        ' treats both spellings as one identifier, so only the capitalisation in the source
        ' differs.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_PostCode.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_PostCode.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Visitor_City
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_City.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_City.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Visitor_Street
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_Street.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Visitor_Street.TooltipText)

      ' Shipping has Company1 to Company3 plus State, Postcode, City and Street, seven Cases in
      ' all. Visitor has four and no company lines.
      Case enumPlaceHolderCharacter.Document_Address_Shipping_Company1
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company1.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Shipping_Company2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company2.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Shipping_Company3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Company3.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Shipping_State
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_State.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_State.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Shipping_Postcode
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_PostCode.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_PostCode.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Shipping_City
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_City.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_City.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Shipping_Street
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Street.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Shipping_Street.TooltipText)

      ' Billing mirrors Shipping with the same seven parts and reads the Document_Address_Billing
      ' members.
      Case enumPlaceHolderCharacter.Document_Address_Billing_Company1
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company1.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company1.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Billing_Company2
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company2.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company2.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Billing_Company3
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company3.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Company3.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Billing_State
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_State.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_State.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Billing_Postcode
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_PostCode.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_PostCode.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Billing_City
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_City.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_City.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_Billing_Street
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Street.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_Billing_Street.TooltipText)

      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_Lastname
        ' The contact-person address kinds read ContactPerson entries of the same name.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Lastname.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Lastname.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_Firstname
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Firstname.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Firstname.TooltipText)
      ' Title, State, Postcode, City and Street of the contact person read ContactPerson members
      ' of the same name.
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_Title
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Title.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Title.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_State
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_State.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_State.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_Postcode
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_PostCode.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_PostCode.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_City
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_City.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_City.TooltipText)
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_Street
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Street.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Street.TooltipText)
      ' Salutation is the last contact-person address Case.
      Case enumPlaceHolderCharacter.Document_Address_ContactPerson_Salutation
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Salutation.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Address_ContactPerson_Salutation.TooltipText)


      Case enumPlaceHolderCharacter.Document_Transfer_Sum_Bill
        ' The transfer sums read Document_Transfer_Sum entries for Bill and Credit.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Transfer_Sum_Bill.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Transfer_Sum_Bill.TooltipText)
      ' Credit reads Document_Transfer_Sum_Credit, the counterpart of Bill.
      Case enumPlaceHolderCharacter.Document_Transfer_Sum_Credit
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Transfer_Sum_Credit.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Transfer_Sum_Credit.TooltipText)

      'DocumentNonTransfer

      Case enumPlaceHolderCharacter.ExpectedDelivery_Date
        ' The expected-delivery kinds read Document_ExpectedDelivery entries.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_Date.Text
        ' The ExpectedDelivery kind names have no Document_ part, but their members do, e.g.
        ' txt_TextBoxPlaceHolder_Document_ExpectedDelivery_Date.
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_Date.TooltipText)
      Case enumPlaceHolderCharacter.ExpectedDelivery_CalendarWeek
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_CalendarWeek.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_CalendarWeek.TooltipText)
      Case enumPlaceHolderCharacter.ExpectedDelivery_Info
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_Info.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_ExpectedDelivery_Info.TooltipText)

      Case enumPlaceHolderCharacter.Document_CostAllocation1_Text
        ' Cost-allocation block n reads only the entries carrying the same number.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Text.TooltipText)
      ' AdditionOrReduction, PercentOrSum and Combination of block 1 each read the member with the
      ' same part name.
      Case enumPlaceHolderCharacter.Document_CostAllocation1_AdditionOrReduction
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation1_PercentOrSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation1_Combination
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Combination.TooltipText)
      ' Sum and SubSum of block 1 read the CostAllocation1 members of the same name.
      Case enumPlaceHolderCharacter.Document_CostAllocation1_Sum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation1_SubSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation1_SubSum.TooltipText)

      ' Block 2 repeats the six parts of block 1 with the digit 2 in both the kind and the member
      ' names.
      Case enumPlaceHolderCharacter.Document_CostAllocation2_Text
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation2_AdditionOrReduction
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation2_PercentOrSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation2_Combination
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation2_Sum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation2_SubSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation2_SubSum.TooltipText)

      ' Block 3 follows the same pattern with the digit 3.
      Case enumPlaceHolderCharacter.Document_CostAllocation3_Text
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation3_AdditionOrReduction
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation3_PercentOrSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation3_Combination
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation3_Sum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation3_SubSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation3_SubSum.TooltipText)

      ' Block 4 follows the same pattern with the digit 4.
      Case enumPlaceHolderCharacter.Document_CostAllocation4_Text
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation4_AdditionOrReduction
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation4_PercentOrSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation4_Combination
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation4_Sum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation4_SubSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation4_SubSum.TooltipText)

      ' Block 5 follows the same pattern with the digit 5.
      Case enumPlaceHolderCharacter.Document_CostAllocation5_Text
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation5_AdditionOrReduction
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation5_PercentOrSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation5_Combination
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation5_Sum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation5_SubSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation5_SubSum.TooltipText)

      ' Block 6 follows the same pattern with the digit 6.
      Case enumPlaceHolderCharacter.Document_CostAllocation6_Text
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation6_AdditionOrReduction
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation6_PercentOrSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation6_Combination
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation6_Sum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation6_SubSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation6_SubSum.TooltipText)

      ' Block 7 has four Cases here: Text, AdditionOrReduction, PercentOrSum and Combination.
      Case enumPlaceHolderCharacter.Document_CostAllocation7_Text
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation7_AdditionOrReduction
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation7_PercentOrSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation7_Combination
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation7_Combination.TooltipText)

      ' Block 8 begins here with AdditionOrReduction, followed by PercentOrSum, Combination, Sum
      ' and SubSum.
      Case enumPlaceHolderCharacter.Document_CostAllocation8_AdditionOrReduction
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation8_PercentOrSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation8_Combination
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation8_Sum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation8_SubSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation8_SubSum.TooltipText)

      ' Block 9 has all six parts again, each reading the CostAllocation9 member of the same name.
      Case enumPlaceHolderCharacter.Document_CostAllocation9_Text
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation9_AdditionOrReduction
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation9_PercentOrSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation9_Combination
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation9_Sum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation9_SubSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation9_SubSum.TooltipText)

      ' Block 10 is the last cost-allocation block. The digit has no leading zero, so its members
      ' read CostAllocation10_....
      Case enumPlaceHolderCharacter.Document_CostAllocation10_Text
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Text.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Text.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation10_AdditionOrReduction
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_AdditionOrReduction.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_AdditionOrReduction.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation10_PercentOrSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_PercentOrSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_PercentOrSum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation10_Combination
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Combination.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Combination.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation10_Sum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Sum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_Sum.TooltipText)
      Case enumPlaceHolderCharacter.Document_CostAllocation10_SubSum
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_SubSum.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_CostAllocation10_SubSum.TooltipText)

      Case enumPlaceHolderCharacter.Document_PaymentShedule
        ' The kind and its entry are both named PaymentShedule.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_PaymentShedule.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_PaymentShedule.TooltipText)

      Case enumPlaceHolderCharacter.Document_Clerk
        ' The clerk and collective bill number kinds are the last captions. Any other kind falls
        ' through without changing Tag or tooltip.
        Me.Tag = CSlanguage.txt_TextBoxPlaceHolder_Document_Clerk.Text
        MeToolTip.SetToolTip(Me, CSlanguage.txt_TextBoxPlaceHolder_Document_Clerk.TooltipText)
      ' Document_CollectiveBillNumber is the last Case of the Select. A kind with no Case keeps
      ' its earlier Tag and hint.
      Case enumPlaceHolderCharacter.Document_CollectiveBillNumber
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
    ' The link picture's bounds are set whether or not it is a child at this moment. A picture
    ' added by a link Case above is placed at once, in this box's client coordinates.
    tmpPicLink.Location = New Point(0, 0)
    ' LinkCommunication gets a 32 x 32 picture and every other kind 16 x 16. Location
    ' (0, 0) is the top-left corner of this text box, because the link kinds add tmpPicLink to
    ' Me.Controls.
    If PlaceHolderCharacter = enumPlaceHolderCharacter.LinkCommunication Then tmpPicLink.Size = New Size(32, 32) Else tmpPicLink.Size = New Size(16, 16)
    ' The status picture gets its location, size, stretch mode and Dock on every call and for
    ' every kind. None of this depends on the Case taken above.
    tmpPicStatus.Location = New Point(0, 0)
    ' For the _Visual kind, tmpPicStatus is already a child at this point, so Dock = Fill below
    ' overrides the 64 x 64 size as soon as the box lays it out. For example, a client area of 118
    ' x 38 gives the picture 118 x 38.
    tmpPicStatus.Size = New Size(64, 64)
    ' StretchImage scales the image to the box without keeping its aspect ratio, so a square
    ' status icon in a 118 x 38 picture box is drawn wide and flat.
    tmpPicStatus.SizeMode = PictureBoxSizeMode.StretchImage
    ' With Dock set to Fill, the parent's layout sets the picture's bounds to the parent's
    ' client area. The 64 x 64 size and (0, 0) location above therefore hold only while
    ' tmpPicStatus has no parent. StretchImage scales the image to whatever size the box ends up
    ' with.
    tmpPicStatus.Dock = DockStyle.Fill

  End Sub


#End Region

End Class
