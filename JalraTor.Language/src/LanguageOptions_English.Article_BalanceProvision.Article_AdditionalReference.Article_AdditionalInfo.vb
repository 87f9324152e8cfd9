' Supplies the overridden caption and message properties of LanguageOptions for three article
' dialogs: additional info, additional reference and balance provision. Every property carries the
' same three attributes. Category groups it in a categorized property grid, Description gives the
' German help text shown there, and DesignerSerializationVisibility.Content asks the designer
' serializer to write the value's inner properties instead of the reference. Text and TextType
' members are auto-properties created with As New, so each options instance owns its own objects
' from construction, while message and column members are plain strings that start out empty.
' There are no methods, shared state or required call order; values are only stored here.
Partial Public Class LanguageOptions_English
  Inherits LanguageOptions

#Region "Article - Additional Info"

  ''' <summary>
  ''' First of two serial-number captions; per their Descriptions, Prefix and Value are the two
  ''' parts of the serial-number start entry. Both override base members, so code typed as
  ''' LanguageOptions reads this instance's objects.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung Starteingabe Prefix' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_AdditionalInfo_SerialNumberPrefix As New Text

  ''' <summary>
  ''' Because the property is initialized with As New but stays writable, assigning a different Text
  ''' replaces the whole object, and any reference read earlier keeps pointing at the old one;
  ''' changing members of the existing object avoids that split.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalInfo"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung Starteingabe Wert' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_AdditionalInfo_SerialNumberValue As New Text

  ''' <summary>
  ''' Caption for the licence fee per quantity unit; like its neighbours it is a separate Text
  ''' created per options object, so two language instances do not share it unless code assigns the
  ''' same object to both.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalInfo"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Lizenzgebühr per Mg.E.' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_AdditionalInfo_LicenceAddition As New Text

  ''' <summary>
  ''' Caption for the price-increase surcharge field; this class stores only the caption text, not
  ''' the surcharge value or its unit, whatever the Percent in the name suggests.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalInfo"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatzinformation - Teuerung-Zuschlag' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_AdditionalInfo_AdditionPercent As New Text

  ''' <summary>
  ''' Filed under the RadioButton category instead of Article_AdditionalInfo, so a categorized
  ''' property grid lists this and the next option apart from the rest of this region.
  ''' </summary>
  <System.ComponentModel.Category("RadioButton"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Artikel - Zusatzinformation - Liefer-Art - Paket' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property rad_Article_AdditionalInfo_DeliveryService_Packet As New Text

  ''' <summary>
  ''' Second delivery-service choice, forwarding by freight per its Description; together with the
  ''' packet option above it gives the captions of the two delivery-type radio buttons.
  ''' </summary>
  <System.ComponentModel.Category("RadioButton"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Artikel - Zusatzinformation - Liefer-Art - Spedition' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property rad_Article_AdditionalInfo_DeliveryService_Transport As New Text

  ''' <summary>
  ''' Despite the rad_ prefix this member sits in the Article_AdditionalInfo category and its
  ''' Description speaks of a label, so the grid shows it beside the text-field captions and not
  ''' under RadioButton.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalInfo"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Set-Artikel - Eigenständig' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property rad_Article_AdditionalInfo_SetAsOwnArticle As New Text

  ''' <summary>
  ''' List-view column header held as a plain String instead of a Text object, so it carries only
  ''' the header text; it starts as a zero-length string, not Nothing.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalInfo"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Zusatzinformation - Mengeneinheit' ein."),
  System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lsv_clm_Article_AdditionalInfo_QuantityUnit As String = ""

  ''' <summary>
  ''' Delete confirmation for additional info; the Description tells editors to mark line breaks
  ''' with #return#, and the string is kept exactly as typed, placeholder included, since nothing in
  ''' this class substitutes it.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalInfo"),
  System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Zusatzinformation - Löschen der Zusatzinformation' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_Article_AdditionalInfo_Delete As String = ""

  ''' <summary>
  ''' Message for a serial-number prefix that already exists; same #return# convention, so a text
  ''' such as "Prefix exists.#return#Choose another." is stored here as that one line.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalInfo"),
  System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatzinformation - Seriennummer-Prefix existiert bereits' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_ArticleAdditionalInfo_SerialNumberPrefixExist As String = ""

  ''' <summary>
  ''' Message for an incompatible selection, per its Description; last of the eleven members in this
  ''' region (four text fields, three radio captions, one column, three messages).
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalInfo"),
  System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatzinformation - Selektion nicht kompatible' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_ArticleAdditionalInfo_SelectionNotCompatible As String = ""

#End Region

#Region "Article - Additional Reference"

  ''' <summary>
  ''' Button caption for the Additional Reference (Shop) section; typed as TextType, not Text, just
  ''' like the balance provision button further down, so the two buttons share a type distinct from
  ''' the labels and fields.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalReference"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Zusatz-Referenz (Shop)' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property btn_Article_AdditionalReference As New TextType

  ''' <summary>
  ''' Headline label of the Additional Reference section; with Content serialization a designer
  ''' emits the Text object's own settable properties instead of assigning a new object to this
  ''' property.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalReference"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Referenz (Shop) - Überschrift' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_AdditionalReference_Headline As New Text

  ''' <summary>
  ''' Label named Register; a Text instance separate from the headline above, so the two can carry
  ''' different captions.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalReference"),
 System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Referenz (Shop) - Überschrift' ein."),
  System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_AdditionalReference_Register As New Text

  ''' <summary>
  ''' Label caption for the reference text; together with the text-field caption that follows and
  ''' the column header after it, three entries name the same value in three places on screen.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalReference"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Referenz (Shop) - Text' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_AdditionalReference_Text As New Text

  ''' <summary>
  ''' Text-field caption for the reference text, a Text object like the label just above.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalReference"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatz-Referenz (Shop) - Text' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_AdditionalReference_Text As New Text

  ''' <summary>
  ''' Column header for the reference text in the list view, a plain String like the quantity-unit
  ''' column of the Additional Info region.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalReference"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Zusatz-Referenz (Shop) - Text' ein."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lsv_clm_Article_AdditionalReference_Text As String = ""

  ''' <summary>
  ''' Delete confirmation for an additional reference; its Description lists only the #return#
  ''' placeholder.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalReference"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Referenz (Shop) - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
 System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_Article_AdditionalReference_Delete As String = ""

  ''' <summary>
  ''' Message for a record that is already deleted; besides #return# its Description lists #Zeit#
  ''' for deletion date and time and #Benutzer# for the deleting user, so a text like "Deleted on
  ''' #Zeit# by #Benutzer#" is stored with those tokens unchanged and has to spell them exactly as
  ''' listed.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalReference"),
  System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Referenz (Shop) - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_Article_AdditionalReference_Killed As String = ""

  ''' <summary>
  ''' Message for a duplicate additional reference; only the #return# placeholder is documented for
  ''' it.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalReference"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Referenz (Shop) - Doppelter Zusatz-Referenz' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
 System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_Article_AdditionalReference_DoubleRecord As String = ""

  ''' <summary>
  ''' Success message for sequential automatic creation of references; paired with the failure
  ''' message below, both using the #return# convention.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalReference"),
  System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Referenz (Shop) - Fortlaufende Erstellung - Korrekt ausgeführt' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
   System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_Article_AdditionalReference_Automatic_OK As String = ""

  ''' <summary>
  ''' Failure counterpart of the message above; the two are separate strings, so changing one leaves
  ''' the other as it was.
  ''' </summary>
  <System.ComponentModel.Category("Article_AdditionalReference"),
System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Referenz (Shop) - Fortlaufende Erstellung - Fehlgeschlagen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
 System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_Article_AdditionalReference_Automatic_Failed As String = ""

#End Region

#Region "Article - Balance Provision"

  ''' <summary>
  ''' Button caption for the balance provision section, typed as TextType like the additional
  ''' reference button.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Abgleich-Provision' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property btn_Article_BalanceProvision As New TextType

  ''' <summary>
  ''' Headline label of the balance provision section, above the three column headlines that follow.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_Headline As New Text

  ''' <summary>
  ''' First of three column headlines, allowance, agency provision and agent provision; the numbered
  ''' text fields further down follow the same order within each level.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Rabatt - Überschrift' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_AllowanceHeadline As New Text

  ''' <summary>
  ''' Headline for the agency provision column, the second of the three.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Agenturprovision - Überschrift' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_AgencyProvisionHeadline As New Text

  ''' <summary>
  ''' Headline for the agent provision column, the third of the three.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
       System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Vertreterprovision - Überschrift' ein."),
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_AgentProvisionHeadline As New Text

  ''' <summary>
  ''' First of ten scale labels, Scale1 through Scale10, each its own Text instance; an eleventh
  ''' would need another property here and, since these are Overrides, a matching overridable member
  ''' in LanguageOptions.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 1' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_Scale1 As New Text

  ''' <summary>
  ''' Scale2; every scale label is a separate named property, and no member here maps a number to a
  ''' scale label.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 2' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_Scale2 As New Text

  ''' <summary>
  ''' Scale3, same attributes and category as the other scale labels.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 3' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_Scale3 As New Text

  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 4' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_Scale4 As New Text

  ''' <summary>
  ''' Scale5, the middle of the ten scale labels.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 5' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_Scale5 As New Text

  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 6' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_Scale6 As New Text

  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 7' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_Scale7 As New Text

  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 8' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_Scale8 As New Text

  ''' <summary>
  ''' Scale9, the second-to-last scale label.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 9' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_Scale9 As New Text

  ''' <summary>
  ''' Scale10, the last scale label; code that walks the scales has to name each of the ten
  ''' properties.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 10' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_Article_BalanceProvision_Scale10 As New Text

  ''' <summary>
  ''' Level 1 allowance caption; the fields are declared level by level in the order allowance,
  ''' agency provision, agent provision, matching the three headlines.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 1' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_BalanceProvision_Allowance1 As New Text

  ''' <summary>
  ''' Level 1 agency provision caption, second in the level 1 group.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 1' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_BalanceProvision_AgencyProvision1 As New Text

  ''' <summary>
  ''' Level 1 agent provision caption, closing the level 1 group.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 1' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_BalanceProvision_AgentProvision1 As New Text

  ''' <summary>
  ''' Level 2 starts here, in the same allowance, agency provision, agent provision order as level
  ''' 1.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 2' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_BalanceProvision_Allowance2 As New Text

  ''' <summary>
  ''' Level 2 agency provision caption.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 2' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_BalanceProvision_AgencyProvision2 As New Text

  ''' <summary>
  ''' Level 2 agent provision caption, closing the level 2 group.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 2' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_BalanceProvision_AgentProvision2 As New Text

  ''' <summary>
  ''' Level 3 allowance caption, the last member declared in this class.
  ''' </summary>
  <System.ComponentModel.Category("Article_BalanceProvision"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 3' ein."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_Article_BalanceProvision_Allowance3 As New Text

#End Region

End Class
