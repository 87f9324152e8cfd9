' Holds caption strings for placeholder text boxes as properties that a PropertyGrid groups under
' the category "TextBoxPlaceHolder" and explains with the German help text in each Description
' attribute. Six customer-related captions are auto-implemented properties of type Text. They are
' marked for content serialization, so a designer writes out the members of each Text object
' instead of replacing the reference. The other 48 are String properties, two per article field: a
' label ending in _1Normal and a tooltip ending in _3ToolTipNormal. Each reads and writes its own
' backing field with no checks or events, and every member is Overridable, so a derived class can
' substitute any caption.
Partial Public Class LanguageOptions
  Implements iLanguage_KanBan


  ''' <summary>
  ''' Kunde - Vertreterinfo-Block - Vertreter;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Vertreterinfo-Block - Vertreter' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Customer_AgentInfo_Agent As Text

  ''' <summary>
  ''' Kunde - Vertreterinfo-Block - Kundennummer;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Vertreterinfo-Block - Kundennummer' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Customer_AgentInfo_CustomerNumber As Text

  ''' <summary>
  ''' Kunde - Aktueller Mahnstatus;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Aktueller Mahnstatus' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Customer_DunningStatus As Text

  ''' <summary>
  ''' Kunde - Aktueller Mahnstatus visuell;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Aktueller Mahnstatus visuell' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Customer_DunningStatus_Visual As Text

  ''' <summary>
  ''' Kunde - Kommunikationsliste laden;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Kommunikationsliste laden' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_LinkCommunication As Text

  ''' <summary>
  ''' Kunde - Popup-Info;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Kunde - Popup-Info' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_TextBoxPlaceHolder_Popup As Text

  ''' <summary>
  ''' Artikel-Bezeichnung 1 Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Artikel-Bezeichnung 1' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleDescription1_1Normal As String
    Get
      ' Returns the stored label for 'Artikel-Bezeichnung 1' exactly as last assigned. The getter
      ' applies no default, trimming or lookup, so an unassigned field comes back with whatever
      ' value it was initialised to.
      Return Text_TextBoxPlaceHolder_ArticleDescription1_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the value as given, including Nothing, an empty string or only whitespace. No event
      ' is raised, so a consumer sees the new caption only when it reads the property again.
      Text_TextBoxPlaceHolder_ArticleDescription1_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Bezeichnung 1 ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Artikel-Bezeichnung 1' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleDescription1_3ToolTipNormal As String
    Get
      ' The tooltip getter reads only its own field and never falls back to the
      ' 'Artikel-Bezeichnung 1' label above. An unset tooltip is therefore not filled in from the
      ' label at this point.
      Return Text_TextBoxPlaceHolder_ArticleDescription1_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Writing the tooltip leaves the matching _1Normal label untouched, so the two captions of
      ' one field change independently of each other.
      Text_TextBoxPlaceHolder_ArticleDescription1_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Bezeichnung 2 Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Artikel-Bezeichnung 2' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleDescription2_1Normal As String
    Get
      ' In ordinal order the character '1' precedes '3'. Wherever members are listed
      ' alphabetically, ArticleDescription2_1Normal therefore sorts directly before
      ' ArticleDescription2_3ToolTipNormal, keeping label and tooltip adjacent.
      Return Text_TextBoxPlaceHolder_ArticleDescription2_1Normal_Private
    End Get
    Set(value As String)
      ' Because the property is Overridable, a derived class may replace this setter. A write
      ' through a LanguageOptions reference then runs the override, and this field changes only if
      ' the override calls MyBase.
      Text_TextBoxPlaceHolder_ArticleDescription2_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Bezeichnung 2 ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Artikel-Bezeichnung 2' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleDescription2_3ToolTipNormal As String
    Get
      ' Strings are immutable, so returning the field hands out no mutable state, and a caller
      ' cannot alter the stored tooltip through the returned reference.
      Return Text_TextBoxPlaceHolder_ArticleDescription2_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Unlike the Text-typed captions at the top, this String property has no
      ' DesignerSerializationVisibility attribute. The default (Visible) applies, so a designer
      ' serializes the string value itself rather than its contents.
      Text_TextBoxPlaceHolder_ArticleDescription2_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Bezeichnung 3 Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Artikel-Bezeichnung 3' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleDescription3_1Normal As String
    Get
      ' Label for the third description caption. The getter is a plain field read with no side
      ' effects, so repeated calls return the same reference until the next set.
      Return Text_TextBoxPlaceHolder_ArticleDescription3_1Normal_Private
    End Get
    Set(value As String)
      ' Each setter assigns exactly one field, so setting all three description labels takes three
      ' separate calls. None of them copies its value to a sibling property.
      Text_TextBoxPlaceHolder_ArticleDescription3_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Bezeichnung 3 ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Artikel-Bezeichnung 3' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleDescription3_3ToolTipNormal As String
    Get
      ' The Description attribute above is what a PropertyGrid shows in its help pane when this
      ' property is selected. The getter itself returns only the stored tooltip string.
      Return Text_TextBoxPlaceHolder_ArticleDescription3_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleDescription3_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-ID. Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Artikel-ID.' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleId_1Normal As String
    Get
      ' Returns the label for 'Artikel-ID.' unchanged. Any formatting of the ID value shown in the
      ' text box is outside this property, which holds only caption text.
      Return Text_TextBoxPlaceHolder_ArticleId_1Normal_Private
    End Get
    Set(value As String)
      ' Assigning the same string twice has no further effect beyond overwriting the field with an
      ' equal value, because there is no change check or notification.
      Text_TextBoxPlaceHolder_ArticleId_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-ID. ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Artikel-ID.' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleId_3ToolTipNormal As String
    Get
      ' Reading the 'Artikel-ID.' tooltip does not involve the ID label. The _1Normal and
      ' _3ToolTipNormal members share only a name prefix, not storage.
      Return Text_TextBoxPlaceHolder_ArticleId_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleId_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Nummer Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Artikel-Nummer' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleNumber_1Normal As String
    Get
      ' Label getter for 'Artikel-Nummer'. Article number, ID, code, EAN and distributor number
      ' each have their own pair here, and none of these getters reads another pair's field.
      Return Text_TextBoxPlaceHolder_ArticleNumber_1Normal_Private
    End Get
    Set(value As String)
      ' Since reference assignment is atomic in .NET, a concurrent reader sees either the old or
      ' the new caption, never a mix. There is no lock, so several writers simply leave the last
      ' value written.
      Text_TextBoxPlaceHolder_ArticleNumber_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Nummer ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Artikel-Nummer' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleNumber_3ToolTipNormal As String
    Get
      ' Tooltip for 'Artikel-Nummer'. Renaming this public property changes the member name seen
      ' by reflection-based tools such as the PropertyGrid and designer serialization, not just by
      ' compiled callers.
      Return Text_TextBoxPlaceHolder_ArticleNumber_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleNumber_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikelnummer im Lieferanten Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Artikel-Nummer des Lieferanten' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleDistributorNumber_1Normal As String
    Get
      ' Label for the distributor's own article number. The getter returns the field only, so a
      ' caption set on a derived instance through an override is visible here only if that
      ' override stored it via MyBase.
      Return Text_TextBoxPlaceHolder_ArticleDistributorNumber_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the distributor-number label. An empty string is kept as empty and is not replaced
      ' by the text of the Description attribute, which serves only as design-time help.
      Text_TextBoxPlaceHolder_ArticleDistributorNumber_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikelnummer im Lieferanten ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Artikel-Nummer des Lieferanten' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleDistributorNumber_3ToolTipNormal As String
    Get
      ' The tooltip getter for the distributor article number follows the same direct-read pattern
      ' as every other String member here and adds no fallback to its label.
      Return Text_TextBoxPlaceHolder_ArticleDistributorNumber_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleDistributorNumber_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Code Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Artikel-Code' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleCode_1Normal As String
    Get
      ' Returns the 'Artikel-Code' label. The getter does no culture or language lookup, so the
      ' caption returned is whichever string was last assigned to this instance.
      Return Text_TextBoxPlaceHolder_ArticleCode_1Normal_Private
    End Get
    Set(value As String)
      ' Overwrites the 'Artikel-Code' label. The previous string is simply dropped, and no history
      ' or undo value is kept.
      Text_TextBoxPlaceHolder_ArticleCode_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Code ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Artikel-Code' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleCode_3ToolTipNormal As String
    Get
      ' Tooltip text for 'Artikel-Code'. It is read by value from its own field, so changing the
      ' code label has no effect on what this returns.
      Return Text_TextBoxPlaceHolder_ArticleCode_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleCode_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' EAN (European Article Number) Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'EAN (European Article Number)' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_EAN_1Normal As String
    Get
      ' Only the caption for the EAN field is stored here. Nothing in this getter touches, formats
      ' or validates EAN values themselves.
      Return Text_TextBoxPlaceHolder_EAN_1Normal_Private
    End Get
    Set(value As String)
      ' Accepts any text for the EAN label, including one longer than a text box could display.
      ' Length is not limited here.
      Text_TextBoxPlaceHolder_EAN_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' EAN (European Article Number) ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'EAN (European Article Number)' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_EAN_3ToolTipNormal As String
    Get
      ' Tooltip for the EAN field. Like the other tooltip getters, it returns an unset value as
      ' initialised rather than substituting the label or the Description text.
      Return Text_TextBoxPlaceHolder_EAN_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_EAN_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel markiert Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Artikel markiert' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleMarked_1Normal As String
    Get
      ' Label for 'Artikel markiert'. The property is a String caption, so the marked state of an
      ' article is not represented or read here.
      Return Text_TextBoxPlaceHolder_ArticleMarked_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleMarked_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel markiert ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Artikel markiert' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleMarked_3ToolTipNormal As String
    Get
      ' Tooltip getter for 'Artikel markiert'. It shares the TextBoxPlaceHolder category with all
      ' other members, so a categorized PropertyGrid lists it alongside the customer captions.
      Return Text_TextBoxPlaceHolder_ArticleMarked_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleMarked_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Lieferant des Artikels Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Lieferant des Artikels' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleDistributorMatchCode_1Normal As String
    Get
      ' Label for the article's supplier field ('Lieferant des Artikels'). The getter returns the
      ' stored string with no lookup of supplier data.
      Return Text_TextBoxPlaceHolder_ArticleDistributorMatchCode_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleDistributorMatchCode_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Lieferant des Artikels ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Lieferant des Artikels' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleDistributorMatchCode_3ToolTipNormal As String
    Get
      ' Supplier tooltip getter. It is independent of the distributor-number pair above even
      ' though both names start with ArticleDistributor.
      Return Text_TextBoxPlaceHolder_ArticleDistributorMatchCode_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleDistributorMatchCode_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Kategorie Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Artikel-Kategorie' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleCategory_1Normal As String
    Get
      ' Returns the 'Artikel-Kategorie' label as stored. This class keeps no list of categories,
      ' only the caption text.
      Return Text_TextBoxPlaceHolder_ArticleCategory_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleCategory_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Kategorie ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Artikel-Kategorie' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleCategory_3ToolTipNormal As String
    Get
      ' Tooltip for 'Artikel-Kategorie', kept in its own field; clearing the label leaves this
      ' tooltip as it was.
      Return Text_TextBoxPlaceHolder_ArticleCategory_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleCategory_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel seit Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Artikel seit' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleSince_1Normal As String
    Get
      ' Label for 'Artikel seit'. The caption is plain text, and no date format or culture is
      ' applied by this getter.
      Return Text_TextBoxPlaceHolder_ArticleSince_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleSince_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel seit ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Artikel seit' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleSince_3ToolTipNormal As String
    Get
      ' Tooltip for 'Artikel seit'. Its getter reads only its own field, consistent with the other
      ' tooltip accessors.
      Return Text_TextBoxPlaceHolder_ArticleSince_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleSince_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' MwSt.-Satz Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'MwSt.-Satz' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesTax_1Normal As String
    Get
      ' Label for 'MwSt.-Satz'. The stored value is caption text only; no rate, percentage or
      ' number parsing takes place.
      Return Text_TextBoxPlaceHolder_ArticleSalesTax_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleSalesTax_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' MwSt.-Satz ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'MwSt.-Satz' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleSalesTax_3ToolTipNormal As String
    Get
      ' Tooltip for the VAT-rate field, returned verbatim. Any percent sign or example rate in it
      ' is part of the assigned text, not added here.
      Return Text_TextBoxPlaceHolder_ArticleSalesTax_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleSalesTax_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Skonto fähig Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Skonto fähig' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAllowedForCashDiscount_1Normal As String
    Get
      ' Label for 'Skonto fähig'. Cash-discount, reduction and addition flags each have their own
      ' label/tooltip pair, and none shares a field with another.
      Return Text_TextBoxPlaceHolder_ArticleAllowedForCashDiscount_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAllowedForCashDiscount_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Skonto fähig ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Skonto fähig' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAllowedForCashDiscount_3ToolTipNormal As String
    Get
      ' Tooltip for 'Skonto fähig', returned exactly as stored with no lookup against the label or
      ' the Description attribute.
      Return Text_TextBoxPlaceHolder_ArticleAllowedForCashDiscount_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAllowedForCashDiscount_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Abzug fähig Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Abzug fähig' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAllowedForReduction_1Normal As String
    Get
      ' Label for 'Abzug fähig'. The getter returns the stored caption without consulting the
      ' related Skonto or Zuzug captions.
      Return Text_TextBoxPlaceHolder_ArticleAllowedForReduction_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAllowedForReduction_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Abzug fähig ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Abzug fähig' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAllowedForReduction_3ToolTipNormal As String
    Get
      ' Tooltip for 'Abzug fähig', returned from its own field only.
      Return Text_TextBoxPlaceHolder_ArticleAllowedForReduction_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAllowedForReduction_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Zuzug fähig Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Zuzug fähig' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAllowedForAddition_1Normal As String
    Get
      ' Label for 'Zuzug fähig'. Setting the Abzug caption above does not change this one.
      Return Text_TextBoxPlaceHolder_ArticleAllowedForAddition_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAllowedForAddition_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Zuzug fähig ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Zuzug fähig' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAllowedForAddition_3ToolTipNormal As String
    Get
      ' Tooltip for 'Zuzug fähig'. It is read directly, so the value is whatever the last set
      ' stored.
      Return Text_TextBoxPlaceHolder_ArticleAllowedForAddition_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAllowedForAddition_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Fibu-Konto Inland Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Fibu-Konto Inland' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAccountInland_1Normal As String
    Get
      ' Label for the domestic ledger account. The three account pairs (Inland, Ausland,
      ' EG-Ausland) are stored separately, so each region's caption must be assigned on its own.
      Return Text_TextBoxPlaceHolder_ArticleAccountInland_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAccountInland_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Fibu-Konto Inland ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Fibu-Konto Inland' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAccountInland_3ToolTipNormal As String
    Get
      ' Tooltip for 'Fibu-Konto Inland'. It holds no account number, only the help text string.
      Return Text_TextBoxPlaceHolder_ArticleAccountInland_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAccountInland_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Fibu-Konto Ausland Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Fibu-Konto Ausland' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAccountOverseas_1Normal As String
    Get
      ' Label for 'Fibu-Konto Ausland'. The property name uses Overseas, and callers must use that
      ' exact name.
      Return Text_TextBoxPlaceHolder_ArticleAccountOverseas_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAccountOverseas_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Fibu-Konto Ausland ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Fibu-Konto Ausland' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAccountOverseas_3ToolTipNormal As String
    Get
      ' Tooltip for the foreign account field, returned unchanged.
      Return Text_TextBoxPlaceHolder_ArticleAccountOverseas_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAccountOverseas_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Fibu-Konto EG-Ausland Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Fibu-Konto EG-Ausland' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAccountEurope_1Normal As String
    Get
      ' Label for 'Fibu-Konto EG-Ausland'. The property name uses Europe, and it is distinct from
      ' the Overseas pair above.
      Return Text_TextBoxPlaceHolder_ArticleAccountEurope_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAccountEurope_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Fibu-Konto EG-Ausland ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Fibu-Konto EG-Ausland' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleAccountEurope_3ToolTipNormal As String
    Get
      ' Tooltip for the EG-Ausland account field, read from its own field with no fallback.
      Return Text_TextBoxPlaceHolder_ArticleAccountEurope_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleAccountEurope_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Kostenstelle Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Kostenstelle' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleCostCentre_1Normal As String
    Get
      ' Label for 'Kostenstelle'. The name spells CostCentre, which callers and any serialized
      ' data must match exactly.
      Return Text_TextBoxPlaceHolder_ArticleCostCentre_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleCostCentre_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Kostenstelle ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kostenstelle' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleCostCentre_3ToolTipNormal As String
    Get
      ' Tooltip for 'Kostenstelle', returned as last assigned.
      Return Text_TextBoxPlaceHolder_ArticleCostCentre_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleCostCentre_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Art Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Artikel-Art' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleCharacter_1Normal As String
    Get
      ' Label for 'Artikel-Art'. The property is named ArticleCharacter, while the product-type
      ' pair below is a separate caption.
      Return Text_TextBoxPlaceHolder_ArticleCharacter_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleCharacter_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Artikel-Art ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Artikel-Art' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleCharacter_3ToolTipNormal As String
    Get
      ' Tooltip for 'Artikel-Art', independent of the 'Waren-Type' tooltip that follows.
      Return Text_TextBoxPlaceHolder_ArticleCharacter_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleCharacter_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Waren-Type Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Waren-Type' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleProductType_1Normal As String
    Get
      ' Label for 'Waren-Type'. This is caption text only; no product-type value is read or
      ' mapped.
      Return Text_TextBoxPlaceHolder_ArticleProductType_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleProductType_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Waren-Type ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Waren-Type' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleProductType_3ToolTipNormal As String
    Get
      ' Tooltip for 'Waren-Type', returned verbatim from its field.
      Return Text_TextBoxPlaceHolder_ArticleProductType_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleProductType_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' E.k. Netto-Preis Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Netto-Preis' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoNetPrice_1Normal As String
    Get
      ' Label for the purchase net price. The caption carries no currency or number format; those
      ' would have to be part of the assigned text.
      Return Text_TextBoxPlaceHolder_ArticleBaseInfoNetPrice_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleBaseInfoNetPrice_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' E.k. Netto-Preis ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Netto-Preis' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoNetPrice_3ToolTipNormal As String
    Get
      ' Tooltip for the purchase net price, kept separate from the cost-price pair below.
      Return Text_TextBoxPlaceHolder_ArticleBaseInfoNetPrice_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleBaseInfoNetPrice_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' E.k. Einstands-Preis Normal Label;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'E.k. Einstands-Preis' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoCostPrice_1Normal As String
    Get
      ' Label for the purchase cost price ('E.k. Einstands-Preis'), the last article field in this
      ' group.
      Return Text_TextBoxPlaceHolder_ArticleBaseInfoCostPrice_1Normal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleBaseInfoCostPrice_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' E.k. Einstands-Preis ToolTip;
  ''' </summary>
  <System.ComponentModel.Category("TextBoxPlaceHolder")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'E.k. Einstands-Preis' ein.")>
  Public Overridable Property Text_TextBoxPlaceHolder_ArticleBaseInfoCostPrice_3ToolTipNormal As String
    Get
      ' Tooltip for the cost price. Like every String member here, it returns its own backing
      ' field and nothing else.
      Return Text_TextBoxPlaceHolder_ArticleBaseInfoCostPrice_3ToolTipNormal_Private
    End Get
    Set(value As String)
      Text_TextBoxPlaceHolder_ArticleBaseInfoCostPrice_3ToolTipNormal_Private = value
    End Set
  End Property

End Class
