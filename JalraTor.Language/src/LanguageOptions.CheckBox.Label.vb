Imports System.ComponentModel

Partial Public Class LanguageOptions
    ' No language class overrides these properties, so they are not Overridable: Mono gives a class at most 32,768 virtual slots.

  Implements iLanguage_KanBan

#Region "CheckBox"

  ''' <summary>
  ''' Every entry in this class follows one pattern: a Category attribute that chooses the property
  ''' grid group, a Description attribute whose German text is shown as help when the entry is
  ''' selected, and a getter and setter that pass a single stored value through. Category strings
  ''' are matched as written, so a differently spelled category creates an extra group instead of
  ''' joining this one. Editing a Description changes only the help text, never the stored caption.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Steuer-Nummer' an.")>
  Public Property CheckBoxSearchTaxNumber_1Normal As String
    Get
      ' The getter hands back the stored text as it is. Nothing here supplies a fallback when the
      ' entry was never set or was set to an empty string, so a caller that needs a default has to
      ' provide it.
      Return Me.CheckBoxSearchTaxNumber_1Normal_Private
    End Get
    Set(ByVal Value As String)
      ' The setter accepts any string, including Nothing or an empty string, without trimming,
      ' length checks or change notification. Whatever is assigned here is exactly what the getter
      ' returns next.
      Me.CheckBoxSearchTaxNumber_1Normal_Private = Value
    End Set
  End Property
  ''' <summary>
  ''' Each search area has two entries with the same prefix: the caption ending in _1Normal and the
  ''' tooltip ending in _3ToolTipNormal. Adding an area means adding both entries so that the
  ''' caption and its tooltip stay paired.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Steuer-Nummer' an.")>
  Public Property CheckBoxSearchTaxNumber_3ToolTipNormal As String
    Get
      ' The tooltip has its own field, separate from the caption field of the same search area.
      ' Reading it never looks at CheckBoxSearchTaxNumber_1Normal, so the two can hold unrelated
      ' texts, and either one can be empty while the other is filled.
      Return Me.CheckBoxSearchTaxNumber_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      ' Setting the tooltip leaves the caption untouched. The code allows a filled caption with an
      ' empty or Nothing tooltip, so whatever shows the tooltip has to cope with that state
      ' itself.
      Me.CheckBoxSearchTaxNumber_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' When a property grid sorts alphabetically inside each category, the suffixes keep each pair
  ''' next to each other. CheckBoxSearchGLN_1Normal sorts directly before
  ''' CheckBoxSearchGLN_3ToolTipNormal because '1' comes before '3', and no other name starts with
  ''' CheckBoxSearchGLN_. The order of the declarations in this file does not change that display
  ''' order.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach GLN' an.")>
  Public Property CheckBoxSearchGLN_1Normal As String
    Get
      ' Reading the property has no side effects. A property grid may call this getter every time
      ' it repaints without changing any stored state.
      Return Me.CheckBoxSearchGLN_1Normal_Private
    End Get
    Set(ByVal Value As String)
      ' .NET strings are immutable, so the stored reference cannot change when the caller later
      ' reuses its variable. Only another call to this setter replaces the stored caption.
      Me.CheckBoxSearchGLN_1Normal_Private = Value
    End Set
  End Property
  ''' <summary>
  ''' An attribute applies only to the property it is attached to. If this tooltip entry lost its
  ''' Category attribute, a property grid would show it under its default miscellaneous group, away
  ''' from its caption in the CheckBox group.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach GLN' an.")>
  Public Property CheckBoxSearchGLN_3ToolTipNormal As String
    Get
      ' The GLN tooltip is read through the same plain pass-through as every other string entry.
      ' No formatting or lookup is applied on the way out.
      Return Me.CheckBoxSearchGLN_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchGLN_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The Description text is a literal inside the attribute. It is therefore the same German help
  ''' text whatever language the stored values hold. Changing it needs a rebuild and has no effect
  ''' on captions already stored.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Kundennummer des Lieferanten' an.")>
  Public Property CheckBoxSearchCustomerDistributorNumber_1Normal As String
    Get
      ' No DisplayName attribute is present, so a property grid labels this entry with its code
      ' name, CheckBoxSearchCustomerDistributorNumber_1Normal. Renaming the property changes both
      ' the label users see and the name every caller must use.
      Return Me.CheckBoxSearchCustomerDistributorNumber_1Normal_Private
    End Get
    Set(ByVal Value As String)
      ' The setter raises no change event. Anything that copied the caption earlier keeps the old
      ' text until it reads this property again.
      Me.CheckBoxSearchCustomerDistributorNumber_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Kundennummer des Lieferanten' an.")>
  Public Property CheckBoxSearchCustomerDistributorNumber_3ToolTipNormal As String
    Get
      ' This getter returns the tooltip field of the distributor-customer area, not the caption
      ' field declared just above. Copying an entry to make a new one means changing both the
      ' property name and the field it reads.
      Return Me.CheckBoxSearchCustomerDistributorNumber_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchCustomerDistributorNumber_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' New areas should keep the name shape CheckBoxSearch, area, suffix, so they still pair up when
  ''' sorted. For example, CustomerAgentNumber sorts before CustomerAssociationNumber because "Ag"
  ''' comes before "As", and each one's _1Normal stays directly above its _3ToolTipNormal.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Kundennummer des Vertreter' an.")>
  Public Property CheckBoxSearchCustomerAgentNumber_1Normal As String
    Get
      ' These are instance properties, not Shared ones. Two LanguageOptions objects can therefore
      ' carry different captions for the same check box, and reading one never sees values set on
      ' the other.
      Return Me.CheckBoxSearchCustomerAgentNumber_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchCustomerAgentNumber_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Kundennummer des Vertreter' an.")>
  Public Property CheckBoxSearchCustomerAgentNumber_3ToolTipNormal As String
    Get
      ' Returns the agent-area tooltip as stored. Nothing checks that a tooltip exists whenever a
      ' caption does.
      Return Me.CheckBoxSearchCustomerAgentNumber_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchCustomerAgentNumber_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The association pair has the same structure as its neighbours. Only the area word, the backing
  ''' fields and the quoted area name in the Description differ.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Kundennummer des Verband' an.")>
  Public Property CheckBoxSearchCustomerAssociationNumber_1Normal As String
    Get
      Return Me.CheckBoxSearchCustomerAssociationNumber_1Normal_Private
    End Get
    Set(ByVal Value As String)
      ' The setter stores the association caption as given. An entry never set keeps its field's
      ' default value, which for a String field is Nothing.
      Me.CheckBoxSearchCustomerAssociationNumber_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Kundennummer des Verband' an.")>
  Public Property CheckBoxSearchCustomerAssociationNumber_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchCustomerAssociationNumber_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchCustomerAssociationNumber_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' Several names begin with CheckBoxSearchCustomer, and the next letters decide the sort order.
  ''' Agent (A), Association (A), Distributor (D) and Number (N) put this pair last among the
  ''' customer entries, and still ahead of CheckBoxSearchDebitorNumber.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Kunden-Nummer' an.")>
  Public Property CheckBoxSearchCustomerNumber_1Normal As String
    Get
      Return Me.CheckBoxSearchCustomerNumber_1Normal_Private
    End Get
    Set(ByVal Value As String)
      ' The caption for the customer-number check box is kept exactly as assigned. Leading or
      ' trailing spaces reach the caller unchanged.
      Me.CheckBoxSearchCustomerNumber_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Kunden-Nummer' an.")>
  Public Property CheckBoxSearchCustomerNumber_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchCustomerNumber_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchCustomerNumber_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' This distributor pair and the distributor-customer pair above keep separate fields. Editing
  ''' one never changes the other, even though both concern distributors.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Lieferant-Nummer' an.")>
  Public Property CheckBoxSearchDistributorNumber_1Normal As String
    Get
      Return Me.CheckBoxSearchDistributorNumber_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchDistributorNumber_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Kunden-Nummer' an.")>
  Public Property CheckBoxSearchDistributorNumber_3ToolTipNormal As String
    Get
      ' The getter reads the distributor tooltip field named after this property. Changing the
      ' Description attribute above it would not change which field is read.
      Return Me.CheckBoxSearchDistributorNumber_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchDistributorNumber_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' Debitor and creditor entries are independent pairs. In alphabetical order,
  ''' CheckBoxSearchCreditorNumber sorts among the C entries, before all customer pairs, while the
  ''' debitor pair follows them.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Debitor-Nummer' an.")>
  Public Property CheckBoxSearchDebitorNumber_1Normal As String
    Get
      Return Me.CheckBoxSearchDebitorNumber_1Normal_Private
    End Get
    Set(ByVal Value As String)
      ' The assignment replaces the previous debitor caption outright. Nothing here keeps an
      ' earlier value or a history of edits.
      Me.CheckBoxSearchDebitorNumber_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Debitor-Nummer' an.")>
  Public Property CheckBoxSearchDebitorNumber_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchDebitorNumber_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchDebitorNumber_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The creditor pair is placed after the debitor pair in this file. A property grid sorting by
  ''' name lists it earlier, between CheckBoxSearchContactInfo and the customer entries.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Kreditor-Nummer' an.")>
  Public Property CheckBoxSearchCreditorNumber_1Normal As String
    Get
      Return Me.CheckBoxSearchCreditorNumber_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchCreditorNumber_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Kreditor-Nummer' an.")>
  Public Property CheckBoxSearchCreditorNumber_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchCreditorNumber_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchCreditorNumber_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The category entry's name starts with CheckBoxSearchCategory, which sorts first among the C
  ''' areas: "Ca" comes before "Co", "Cr" and "Cu". Its pair therefore leads those entries in an
  ''' alphabetical grid.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Kategorie' an.")>
  Public Property CheckBoxSearchCategory_1Normal As String
    Get
      Return Me.CheckBoxSearchCategory_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchCategory_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Kategorie' an.")>
  Public Property CheckBoxSearchCategory_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchCategory_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchCategory_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The contact-info pair stores free text just like the number-based areas. The getters and
  ''' setters do not depend on what kind of data the area searches.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Kontakt-Info' an.")>
  Public Property CheckBoxSearchContactInfo_1Normal As String
    Get
      Return Me.CheckBoxSearchContactInfo_1Normal_Private
    End Get
    Set(ByVal Value As String)
      ' Assigning a new contact-info caption does not touch the related tooltip field declared in
      ' the next property.
      Me.CheckBoxSearchContactInfo_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Kontakt-Info' an.")>
  Public Property CheckBoxSearchContactInfo_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchContactInfo_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchContactInfo_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The three OtherInfo areas differ only in the digit before the suffix. Sorted by name they come
  ''' out as OtherInfo1_1Normal, OtherInfo1_3ToolTipNormal, OtherInfo2_1Normal, and so on, so each
  ''' digit keeps its caption and tooltip together.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Sonstige Info 1' an.")>
  Public Property CheckBoxSearchOtherInfo1_1Normal As String
    Get
      Return Me.CheckBoxSearchOtherInfo1_1Normal_Private
    End Get
    Set(ByVal Value As String)
      ' The caption for area 1 is stored in its own field. Areas 2 and 3 have separate fields, so
      ' setting one digit's caption never changes another's.
      Me.CheckBoxSearchOtherInfo1_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Sonstige Info 1' an.")>
  Public Property CheckBoxSearchOtherInfo1_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchOtherInfo1_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchOtherInfo1_3ToolTipNormal_Private = Value
    End Set
  End Property

  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Sonstige Info 2' an.")>
  Public Property CheckBoxSearchOtherInfo2_1Normal As String
    Get
      Return Me.CheckBoxSearchOtherInfo2_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchOtherInfo2_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Sonstige Info 2' an.")>
  Public Property CheckBoxSearchOtherInfo2_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchOtherInfo2_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchOtherInfo2_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' A fourth OtherInfo area would need a new pair with the digit 4 and two new backing fields.
  ''' Nothing here loops over the digits, so every pair is written out by hand.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Sonstige Info 3' an.")>
  Public Property CheckBoxSearchOtherInfo3_1Normal As String
    Get
      Return Me.CheckBoxSearchOtherInfo3_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchOtherInfo3_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Sonstige Info 3' an.")>
  Public Property CheckBoxSearchOtherInfo3_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchOtherInfo3_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchOtherInfo3_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The lock-info pair is the last plain string pair before the EDI entry, which uses a different
  ''' value type and field naming.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Sperr-Information' an.")>
  Public Property CheckBoxSearchLockInfo_1Normal As String
    Get
      Return Me.CheckBoxSearchLockInfo_1Normal_Private
    End Get
    Set(ByVal Value As String)
      ' The lock-info caption setter performs no validation, just like the rest. An overly long
      ' caption is stored and returned in full.
      Me.CheckBoxSearchLockInfo_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Sperr-Information' an.")>
  Public Property CheckBoxSearchLockInfo_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchLockInfo_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchLockInfo_3ToolTipNormal_Private = Value
    End Set
  End Property


  ''' <summary>
  ''' Unlike every other entry here, this one holds a Text object instead of a plain string.
  ''' DesignerSerializationVisibility.Content makes designer serialization write out the members of
  ''' that object rather than the reference to it, so edits made inside the object are persisted.
  ''' Removing the attribute would change what the designer saves for this entry. Its category is
  ''' the same "CheckBox" string as the pairs around it, so a property grid lists it among them. It
  ''' has no _3ToolTipNormal partner like the other search areas.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung der Checkbox für 'Suche nach EDI-Kennung' ein.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Property chk_SearchEDIIdentifier As Text
    Get
      ' Returns the stored Text value as it was assigned. The getter creates nothing on first
      ' access, so before the setter has run the result is the field's default.
      Return _chk_SearchEDIIdentifier
    End Get
    Set(value As Text)
      ' The value is stored without a check. Whatever is assigned here is what the getter, and so
      ' the designer serializer, sees next.
      _chk_SearchEDIIdentifier = value
    End Set
  End Property

  ''' <summary>
  ''' After the EDI entry, the pattern of string pairs resumes unchanged.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Objekt-Nummer' an.")>
  Public Property CheckBoxSearchObjectNumber_1Normal As String
    Get
      ' The backing field uses the _Private suffix again, while the EDI entry above uses a leading
      ' underscore. A search for "_Private" therefore finds every string entry but not that one.
      Return Me.CheckBoxSearchObjectNumber_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchObjectNumber_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Objekt-Nummer' an.")>
  Public Property CheckBoxSearchObjectNumber_3ToolTipNormal As String
    Get
      ' The object-number tooltip is returned exactly as set. Like the other tooltips it has no
      ' connection to the DesignerSerializationVisibility attribute used on the EDI entry.
      Return Me.CheckBoxSearchObjectNumber_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchObjectNumber_3ToolTipNormal_Private = Value
    End Set
  End Property

#End Region

#Region "Contract"

  ''' <summary>
  ''' The region is named "Contract", but the Category attribute still says "CheckBox". A property
  ''' grid groups entries by the attribute, not by the region, so these three pairs appear in the
  ''' same group as the search check boxes above. Giving them a different category string would move
  ''' them into a group of their own.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Vertrag-Nummer' an.")>
  Public Property CheckBoxSearchAgreementNumber_1Normal As String
    Get
      ' The contract entries store their values in fields with the same _Private naming as the
      ' search check boxes. Apart from their region, nothing separates them from the entries
      ' above.
      Return Me.CheckBoxSearchAgreementNumber_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchAgreementNumber_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Vertrag-Nummer' an.")>
  Public Property CheckBoxSearchAgreementNumber_3ToolTipNormal As String
    Get
      ' The contract-number tooltip field is read directly. Because the category is shared, the
      ' grid shows this tooltip entry in the same list as every search check-box tooltip.
      Return Me.CheckBoxSearchAgreementNumber_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchAgreementNumber_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' Sorted by name, the agreement pairs come out as Info, Name, Number. That is the reverse of
  ''' their order in this file, because "AgreementI" comes before "AgreementNa", which comes before
  ''' "AgreementNu".
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Vertrag-Name' an.")>
  Public Property CheckBoxSearchAgreementName_1Normal As String
    Get
      Return Me.CheckBoxSearchAgreementName_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchAgreementName_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Vertrag-Name' an.")>
  Public Property CheckBoxSearchAgreementName_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchAgreementName_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchAgreementName_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The agreement-info pair closes the Contract region. Its setter and getter are the same
  ''' pass-through as every other string entry here.
  ''' </summary>
  <Category("CheckBox")>
  <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Vertrag-Info' an.")>
  Public Property CheckBoxSearchAgreementInfo_1Normal As String
    Get
      Return Me.CheckBoxSearchAgreementInfo_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchAgreementInfo_1Normal_Private = Value
    End Set
  End Property
  <Category("CheckBox")>
  <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Vertrag-Info' an.")>
  Public Property CheckBoxSearchAgreementInfo_3ToolTipNormal As String
    Get
      Return Me.CheckBoxSearchAgreementInfo_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.CheckBoxSearchAgreementInfo_3ToolTipNormal_Private = Value
    End Set
  End Property

#End Region

#Region "Label"

  ''' <summary>
  ''' Label entries cover two kinds of fields: information texts about a new entry, an edit and
  ''' event linking, and the headings of the search-filter sections. Each one again comes with its
  ''' own tooltip entry.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info der Neuerfassung' ein.")>
  Public Property LabelSaveInfoNew_1Normal As String
    Get
      ' Label entries use the same pass-through getter and setter as the check-box entries. Only
      ' the category value "Label" and the Label prefix set them apart, and that puts them in a
      ' separate property grid group.
      Return Me.LabelSaveInfoNew_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSaveInfoNew_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Info der Neuerfassung' ein.")>
  Public Property LabelSaveInfoNew_3ToolTipNormal As String
    Get
      Return Me.LabelSaveInfoNew_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      ' The tooltip for the new-entry info label is stored independently. Clearing it does not
      ' clear the label text.
      Me.LabelSaveInfoNew_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The edit-info pair sits next to the new-entry pair in this file. Sorted by name,
  ''' LabelSaveInfoEdit comes before LabelSaveInfoNew because "E" comes before "N".
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info der Änderung' ein.")>
  Public Property LabelSaveInfoEdit_1Normal As String
    Get
      Return Me.LabelSaveInfoEdit_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSaveInfoEdit_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Info der Änderung' ein.")>
  Public Property LabelSaveInfoEdit_3ToolTipNormal As String
    Get
      Return Me.LabelSaveInfoEdit_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSaveInfoEdit_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' Sorted by name, LabelEventLinkingCheckInfo comes before LabelEventLinkingInfo because "C"
  ''' comes before "I". The CheckInfo pair is therefore listed first, the opposite of its order in
  ''' this file.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Info zur Ereignis-Verkettung' ein.")>
  Public Property LabelEventLinkingInfo_1Normal As String
    Get
      Return Me.LabelEventLinkingInfo_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelEventLinkingInfo_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Info zur Ereignis-Verkettung' ein.")>
  Public Property LabelEventLinkingInfo_3ToolTipNormal As String
    Get
      Return Me.LabelEventLinkingInfo_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelEventLinkingInfo_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The check-info entries are separate from the plain event-linking info entries. Each keeps its
  ''' own caption and tooltip fields, so the two texts can differ.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'CheckInfo zur Ereignis-Verkettung' ein.")>
  Public Property LabelEventLinkingCheckInfo_1Normal As String
    Get
      Return Me.LabelEventLinkingCheckInfo_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelEventLinkingCheckInfo_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'CheckInfo zur Ereignis-Verkettung' ein.")>
  Public Property LabelEventLinkingCheckInfo_3ToolTipNormal As String
    Get
      Return Me.LabelEventLinkingCheckInfo_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelEventLinkingCheckInfo_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The search-filter label pairs follow one naming scheme, LabelSearchFilter followed by the data
  ''' area. Keeping the name and the Description text in step makes an entry easy to find in the
  ''' property grid, where both are shown.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kunden-Daten' ein.")>
  Public Property LabelSearchFilterCustomerData_1Normal As String
    Get
      ' The customer-data filter label is stored in its own field. It shares nothing with the
      ' CheckBoxSearchCustomerNumber entries, even though both concern customer data.
      Return Me.LabelSearchFilterCustomerData_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterCustomerData_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kunden-Daten' ein.")>
  Public Property LabelSearchFilterCustomerData_3ToolTipNormal As String
    Get
      Return Me.LabelSearchFilterCustomerData_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterCustomerData_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' Every search-filter pair has the same pass-through accessors. Adding an area means declaring
  ''' two properties and their two backing fields, with no list or table to update.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Lieferant-Daten' ein.")>
  Public Property LabelSearchFilterDistributorData_1Normal As String
    Get
      Return Me.LabelSearchFilterDistributorData_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterDistributorData_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Lieferant-Daten' ein.")>
  Public Property LabelSearchFilterDistributorData_3ToolTipNormal As String
    Get
      Return Me.LabelSearchFilterDistributorData_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterDistributorData_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' In alphabetical order the search-filter pairs sort as Agent, Association, Customer,
  ''' Distributor, Object, Producer, User. The order in this file follows different groupings.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Vertreter-Daten' ein.")>
  Public Property LabelSearchFilterAgentData_1Normal As String
    Get
      Return Me.LabelSearchFilterAgentData_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterAgentData_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Vertreter-Daten' ein.")>
  Public Property LabelSearchFilterAgentData_3ToolTipNormal As String
    Get
      Return Me.LabelSearchFilterAgentData_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterAgentData_3ToolTipNormal_Private = Value
    End Set
  End Property

  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Verband-Daten' ein.")>
  Public Property LabelSearchFilterAssociationData_1Normal As String
    Get
      Return Me.LabelSearchFilterAssociationData_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterAssociationData_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Verband-Daten' ein.")>
  Public Property LabelSearchFilterAssociationData_3ToolTipNormal As String
    Get
      Return Me.LabelSearchFilterAssociationData_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterAssociationData_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The grid labels this entry with its code name, LabelSearchFilterUserData. Its help text names
  ''' the area in German, so both words are useful when looking for it.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Mitarbeiter-Daten' ein.")>
  Public Property LabelSearchFilterUserData_1Normal As String
    Get
      Return Me.LabelSearchFilterUserData_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterUserData_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Mitarbeiter-Daten' ein.")>
  Public Property LabelSearchFilterUserData_3ToolTipNormal As String
    Get
      Return Me.LabelSearchFilterUserData_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterUserData_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The producer-data filter label has no check-box counterpart in the CheckBox region. The label
  ''' is stored and returned all the same, with no link to other entries.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Hersteller-Daten' ein.")>
  Public Property LabelSearchFilterProducerData_1Normal As String
    Get
      Return Me.LabelSearchFilterProducerData_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterProducerData_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Hersteller-Daten' ein.")>
  Public Property LabelSearchFilterProducerData_3ToolTipNormal As String
    Get
      Return Me.LabelSearchFilterProducerData_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterProducerData_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The object-data filter label belongs to the same Label group as the save-info and
  ''' event-linking labels. Its caption and tooltip are kept apart like every other pair.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Objekt-Daten' ein.")>
  Public Property LabelSearchFilterObjectData_1Normal As String
    Get
      Return Me.LabelSearchFilterObjectData_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterObjectData_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Objekt-Daten' ein.")>
  Public Property LabelSearchFilterObjectData_3ToolTipNormal As String
    Get
      Return Me.LabelSearchFilterObjectData_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelSearchFilterObjectData_3ToolTipNormal_Private = Value
    End Set
  End Property

#End Region

#Region "Report"

  ''' <summary>
  ''' The same applies to the "Report" region. These entries carry Category "Label", so a property
  ''' grid lists them together with the label captions of the previous region, not under a separate
  ''' heading.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Listen-Name' ein.")>
  Public Property LabelReportName_1Normal As String
    Get
      ' Entries starting with LabelReport sort after LabelEventLinking and before LabelSaveInfo
      ' and LabelSearchFilter, because "E" comes before "R", which comes before "S". In an
      ' alphabetical Label group the report pairs therefore appear between those, whatever region
      ' they are declared in.
      Return Me.LabelReportName_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelReportName_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Listen-Name' ein.")>
  Public Property LabelReportName_3ToolTipNormal As String
    Get
      Return Me.LabelReportName_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelReportName_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The report-description pair mirrors the report-name pair. Each value stays exactly as
  ''' assigned, with no length limit applied by this code.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Listen-Beschreibung' ein.")>
  Public Property LabelReportDescription_1Normal As String
    Get
      Return Me.LabelReportDescription_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelReportDescription_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Listen-Beschreibung' ein.")>
  Public Property LabelReportDescription_3ToolTipNormal As String
    Get
      Return Me.LabelReportDescription_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelReportDescription_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' Sorted by name, the four report pairs come out as LabelReportDescription,
  ''' LabelReportLabelDescription, LabelReportLabelName, LabelReportName. The reason is that "D"
  ''' comes before "L", and within LabelReportLabel, "D" comes before "N".
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Etiketten-Name' ein.")>
  Public Property LabelReportLabelName_1Normal As String
    Get
      Return Me.LabelReportLabelName_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelReportLabelName_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Etiketten-Name' ein.")>
  Public Property LabelReportLabelName_3ToolTipNormal As String
    Get
      Return Me.LabelReportLabelName_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelReportLabelName_3ToolTipNormal_Private = Value
    End Set
  End Property

  ''' <summary>
  ''' The label-description pair is the last entry in the Label category. Its accessors pass the
  ''' stored strings through unchanged, like every other string entry in this class.
  ''' </summary>
  <Category("Label")>
  <Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Etiketten-Beschreibung' ein.")>
  Public Property LabelReportLabelDescription_1Normal As String
    Get
      Return Me.LabelReportLabelDescription_1Normal_Private
    End Get
    Set(ByVal Value As String)
      Me.LabelReportLabelDescription_1Normal_Private = Value
    End Set
  End Property
  <Category("Label")>
  <Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Etiketten-Beschreibung' ein.")>
  Public Property LabelReportLabelDescription_3ToolTipNormal As String
    Get
      Return Me.LabelReportLabelDescription_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      ' The final setter stores the label-description tooltip. As everywhere else, it gives no
      ' signal, so code that displays it must read the property again to see the new text.
      Me.LabelReportLabelDescription_3ToolTipNormal_Private = Value
    End Set
  End Property

#End Region

End Class
