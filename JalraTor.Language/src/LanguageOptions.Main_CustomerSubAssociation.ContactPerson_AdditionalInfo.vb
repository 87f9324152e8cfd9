' Holds the editable display texts for several screens: captions, tooltips, list-view search
' headlines and message-box wording for the customer agent and association pages, the contact
' person's additional-info, notice, address-info, image and signature panels, and the
' bank-connection headings. Each String property is a plain pass-through to its own backing field,
' and nothing here transforms, validates or raises an event on change. The ComponentModel
' Description and Category attributes are read by property-grid style editors, which group entries
' by the exact Category string and show the German description as help text. Caption and tooltip
' entries come in pairs with the suffixes _1Normal and _3ToolTipNormal. The two Text-typed
' auto-properties carry DesignerSerializationVisibility.Content, so a designer serializer writes
' the members of the existing Text object rather than assigning a new instance.
Imports CSLanguage
Imports CSApplicationOptions
Imports CSProjectVariables

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Main-CustomerSubAgent "

  ''' <summary>
  ''' The Category string is matched verbatim when a property grid builds its groups, so every entry
  ''' that should sit under the agent heading must spell "Main CustomerSubAgent" exactly the same,
  ''' spaces included.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kategorie' an.")>
  <ComponentModel.Category("Main CustomerSubAgent")>
  Overridable Property ListViewHeadlineSearchMainCustomerSubAgentCategory_1Normal() As String
    Get
      ' Returns the stored text unchanged. A String field with no initialiser starts as Nothing in
      ' VB, so until something assigns it the caller receives Nothing, not an empty string.
      Return ListViewHeadlineSearchMainCustomerSubAgentCategory_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the value as given, with no trimming and no Nothing check. An empty or Nothing
      ' assignment is kept and handed back by the getter, and no change notification is raised
      ' here.
      ListViewHeadlineSearchMainCustomerSubAgentCategory_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Headline text for the "since" column of the agent search list. It has no tooltip partner,
  ''' unlike the label entries further down.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - seit' an.")>
  <ComponentModel.Category("Main CustomerSubAgent")>
  Overridable Property ListViewHeadlineSearchMainCustomerSubAgentSince_1Normal() As String
    Get
      ' Overridable means a derived language class can replace this getter and return different
      ' text while the backing field keeps its stored value.
      Return ListViewHeadlineSearchMainCustomerSubAgentSince_1Normal_Private
    End Get
    Set(value As String)
      ' Overwrites only this one column headline. The other agent search headlines are held in
      ' separate fields and are unaffected.
      ListViewHeadlineSearchMainCustomerSubAgentSince_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Headline for the tour column of the agent search list. It is grouped with the other agent
  ''' entries because it uses the identical Category string.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Tour' an.")>
  <ComponentModel.Category("Main CustomerSubAgent")>
  Overridable Property ListViewHeadlineSearchMainCustomerSubAgentTour_1Normal() As String
    Get
      ' Plain read of the backing field. No fallback text or culture lookup happens on this path.
      Return ListViewHeadlineSearchMainCustomerSubAgentTour_1Normal_Private
    End Get
    Set(value As String)
      ' The last assignment wins. Setting the value twice leaves only the second string.
      ListViewHeadlineSearchMainCustomerSubAgentTour_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Headline for the tour-sort column. It is kept separate from the tour headline above, so both
  ''' can be worded differently.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Tour-Sortierung' an.")>
  <ComponentModel.Category("Main CustomerSubAgent")>
  Overridable Property ListViewHeadlineSearchMainCustomerSubAgentTourSort_1Normal() As String
    Get
      ' Returns exactly what the setter last stored for the tour-sort headline.
      Return ListViewHeadlineSearchMainCustomerSubAgentTourSort_1Normal_Private
    End Get
    Set(value As String)
      ' No length limit is applied, so a long headline is stored in full and any truncation is up
      ' to the list view that shows it.
      ListViewHeadlineSearchMainCustomerSubAgentTourSort_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Headline for the contact-frequency column of the agent search list.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kontakt-Rhythmus' an.")>
  <ComponentModel.Category("Main CustomerSubAgent")>
  Overridable Property ListViewHeadlineSearchMainCustomerSubAgentContactFrequency_1Normal() As String
    Get
      ' A simple getter, so reading it has no side effects and can be repeated freely by a
      ' property grid refreshing its view.
      Return ListViewHeadlineSearchMainCustomerSubAgentContactFrequency_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the contact-frequency headline without checking it against any other property.
      ListViewHeadlineSearchMainCustomerSubAgentContactFrequency_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Headline for the contact-info column. It is the last list-view headline in the agent group.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kontakt-Information' an.")>
  <ComponentModel.Category("Main CustomerSubAgent")>
  Overridable Property ListViewHeadlineSearchMainCustomerSubAgentContactInfo_1Normal() As String
    Get
      ' Returns the stored contact-info headline as is.
      Return ListViewHeadlineSearchMainCustomerSubAgentContactInfo_1Normal_Private
    End Get
    Set(value As String)
      ' Assignment does not affect the search-option labels of the association region, which use
      ' their own fields even where the wording matches.
      ListViewHeadlineSearchMainCustomerSubAgentContactInfo_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Message-box wording for deleting an agent entry of a customer. As a single message string it
  ''' has no _1Normal or _3ToolTipNormal variant.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen einer Vertreterinfo des Kunden ein.")>
  <ComponentModel.Category("Main CustomerSubAgent")>
  Overridable Property MessageBoxDataSetMainCustomerSubAgentDelete() As String
    Get
      ' Returns the delete-confirmation wording. Placeholders or formatting, if any, would have to
      ' be present in the stored string itself, because none are added here.
      Return MessageBoxDataSetMainCustomerSubAgentDelete_Private
    End Get
    Set(value As String)
      ' Stores the delete-confirmation text verbatim.
      MessageBoxDataSetMainCustomerSubAgentDelete_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Wording shown when an agent is entered twice for the same customer. This property only
  ''' supplies the text, and nothing in it detects duplicates.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Nachricht ein, wenn der eigegebene Vertreter bereits bei dem Kunde hinterlegt wurde.")>
  <ComponentModel.Category("Main CustomerSubAgent")>
  Overridable Property MessageBoxNoDoubleAgentRecords() As String
    Get
      ' Returns the duplicate-agent message exactly as stored.
      Return MessageBoxNoDoubleAgentRecords_Private
    End Get
    Set(value As String)
      ' Assigning Nothing here is accepted and kept like any other value.
      MessageBoxNoDoubleAgentRecords_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Wording for the case where no agent has been entered. Like the other message entries it is a
  ''' single string without a tooltip.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Nachricht ein, wenn kein Vertreter hinterlegt wurde.")>
  <ComponentModel.Category("Main CustomerSubAgent")>
  Overridable Property MessageBoxMissingAgent() As String
    Get
      ' Read-only pass-through of the missing-agent message.
      Return MessageBoxMissingAgent_Private
    End Get
    Set(value As String)
      ' Stores the missing-agent message. No other field is touched.
      MessageBoxMissingAgent_Private = value
    End Set
  End Property

#End Region

#Region "Main-CustomerSubAssociation "

  ''' <summary>
  ''' Opens the association group. Its label entries follow the caption-then-tooltip pairing, where
  ''' the _1Normal member is the visible caption.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Verbandinformation des Kunden' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelHeadlineMainCustomerSubAssociation_1Normal() As String
    Get
      ' Returns the association headline caption.
      Return LabelHeadlineMainCustomerSubAssociation_1Normal_Private
    End Get
    Set(value As String)
      ' Changing the caption here does not update its tooltip partner below. Each half of the pair
      ' has its own field.
      LabelHeadlineMainCustomerSubAssociation_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip partner of the association headline, placed directly after its caption so both appear
  ''' next to each other in an alphabetical grid view.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Verbandinformation des Kunden' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelHeadlineMainCustomerSubAssociation_3ToolTipNormal() As String
    Get
      ' Returns the tooltip text. An empty string stays empty, because no fallback to the caption
      ' is applied.
      Return LabelHeadlineMainCustomerSubAssociation_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the headline tooltip on its own.
      LabelHeadlineMainCustomerSubAssociation_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the headline above the list of associations already stored for the customer, as
  ''' opposed to the input headline above.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Verbandinformationen des Kunden' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelHeadlineMainCustomerSubAssociationRegister_1Normal() As String
    Get
      ' Returns the register headline caption.
      Return LabelHeadlineMainCustomerSubAssociationRegister_1Normal_Private
    End Get
    Set(value As String)
      ' Stored independently of the input headline, so the two can carry different wording.
      LabelHeadlineMainCustomerSubAssociationRegister_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the register headline. It follows the same pairing as the other headline labels.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Verbandinformationen des Kunden' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelHeadlineMainCustomerSubAssociationRegister_3ToolTipNormal() As String
    Get
      ' Returns the register headline tooltip unchanged.
      Return LabelHeadlineMainCustomerSubAssociationRegister_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the register tooltip.
      LabelHeadlineMainCustomerSubAssociationRegister_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the association input field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Verband' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelMainCustomerSubAssociationAssociation_1Normal() As String
    Get
      ' Returns the association field caption.
      Return LabelMainCustomerSubAssociationAssociation_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the caption. The tooltip below is independent of it.
      LabelMainCustomerSubAssociationAssociation_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip partner of the association field caption. It shares the association category group.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Lieferant' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelMainCustomerSubAssociationAssociation_3ToolTipNormal() As String
    Get
      ' Returns whatever tooltip string was last assigned.
      Return LabelMainCustomerSubAssociationAssociation_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the tooltip as given.
      LabelMainCustomerSubAssociationAssociation_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the customer-number field of the association entry.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kunden-Nummer' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelMainCustomerSubAssociationNumber_1Normal() As String
    Get
      ' Returns the number caption.
      Return LabelMainCustomerSubAssociationNumber_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the number caption without any format check, since it is display text and not the
      ' number itself.
      LabelMainCustomerSubAssociationNumber_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the customer-number field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kunden-Nummer' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelMainCustomerSubAssociationNumber_3ToolTipNormal() As String
    Get
      ' Returns the number tooltip.
      Return LabelMainCustomerSubAssociationNumber_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the number tooltip.
      LabelMainCustomerSubAssociationNumber_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the central-registration-number field. It is kept apart from the customer number
  ''' above.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Zentralregistrierungs-Nummer' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelMainCustomerSubAssociationCentralNumber_1Normal() As String
    Get
      ' Returns the central-number caption.
      Return LabelMainCustomerSubAssociationCentralNumber_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the central-number caption.
      LabelMainCustomerSubAssociationCentralNumber_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the central-registration-number field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Zentralregistrierungs-Nummer' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelMainCustomerSubAssociationCentralNumber_3ToolTipNormal() As String
    Get
      ' Returns the central-number tooltip.
      Return LabelMainCustomerSubAssociationCentralNumber_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the central-number tooltip.
      LabelMainCustomerSubAssociationCentralNumber_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the association category field. It is a separate field from the agent region's
  ''' category headline, even though the wording is similar.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kategorie' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelMainCustomerSubAssociationCategory_1Normal() As String
    Get
      ' Returns the category caption.
      Return LabelMainCustomerSubAssociationCategory_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the category caption.
      LabelMainCustomerSubAssociationCategory_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip partner of the category caption.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kategorie' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property LabelMainCustomerSubAssociationCategory_3ToolTipNormal() As String
    Get
      ' Returns the category tooltip.
      Return LabelMainCustomerSubAssociationCategory_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the category tooltip.
      LabelMainCustomerSubAssociationCategory_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' The Category here reads "Customer CustomerSubAssociation" rather than "Main
  ''' CustomerSubAssociation", so a categorised property grid lists this caption and its tooltip
  ''' under a heading of their own, apart from the rest of the association entries.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Verband seit' an.")>
  <ComponentModel.Category("Customer CustomerSubAssociation")>
  Overridable Property LabelMainCustomerSubAssociationSince_1Normal() As String
    Get
      ' Returns the "since" caption of the association entry.
      Return LabelMainCustomerSubAssociationSince_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the "since" caption.
      LabelMainCustomerSubAssociationSince_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for "since". It shares the separate category string with its caption, so the pair
  ''' stays together.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Verband seit' an.")>
  <ComponentModel.Category("Customer CustomerSubAssociation")>
  Overridable Property LabelMainCustomerSubAssociationSince_3ToolTipNormal() As String
    Get
      ' Returns the "since" tooltip.
      Return LabelMainCustomerSubAssociationSince_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the "since" tooltip.
      LabelMainCustomerSubAssociationSince_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Headlines for the association search list start here. They have no tooltip partners, and each
  ''' one names a single search-option column.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Verband' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property ListViewHeadlineSearchMainCustomerSubAssociationAssociation_1Normal() As String
    Get
      ' Returns the association column headline.
      Return ListViewHeadlineSearchMainCustomerSubAssociationAssociation_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the association column headline.
      ListViewHeadlineSearchMainCustomerSubAssociationAssociation_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Headline for the customer-number search column.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Nummer' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property ListViewHeadlineSearchMainCustomerSubAssociationNumber_1Normal() As String
    Get
      ' Returns the number column headline.
      Return ListViewHeadlineSearchMainCustomerSubAssociationNumber_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the number column headline.
      ListViewHeadlineSearchMainCustomerSubAssociationNumber_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Headline for the central-registration-number search column.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Zentralregistrierungs-Nummer' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property ListViewHeadlineSearchMainCustomerSubAssociationCentralNumber_1Normal() As String
    Get
      ' Returns the central-number column headline.
      Return ListViewHeadlineSearchMainCustomerSubAssociationCentralNumber_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the central-number column headline.
      ListViewHeadlineSearchMainCustomerSubAssociationCentralNumber_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Category column headline for the association search list. It is separate from the agent list's
  ''' category headline.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kategorie' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property ListViewHeadlineSearchMainCustomerSubAssociationCategory_1Normal() As String
    Get
      ' Returns the category column headline.
      Return ListViewHeadlineSearchMainCustomerSubAssociationCategory_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the category column headline.
      ListViewHeadlineSearchMainCustomerSubAssociationCategory_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Headline for the "since" search column of the association list.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - seit' an.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property ListViewHeadlineSearchMainCustomerSubAssociationSince_1Normal() As String
    Get
      ' Returns the "since" column headline.
      Return ListViewHeadlineSearchMainCustomerSubAssociationSince_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the "since" column headline.
      ListViewHeadlineSearchMainCustomerSubAssociationSince_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Wording for confirming the deletion of an association entry. It is the association counterpart
  ''' of the agent delete message.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen einer Verbandinfo des Kunden ein.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property MessageBoxDataSetMainCustomerSubAssociationDelete() As String
    Get
      ' Returns the delete wording.
      Return MessageBoxDataSetMainCustomerSubAssociationDelete_Private
    End Get
    Set(value As String)
      ' Stores the delete wording.
      MessageBoxDataSetMainCustomerSubAssociationDelete_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Wording used when the same association is entered twice for one customer. It only holds text.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Nachricht ein, wenn der eigegebene Verband bereits bei dem Kunde hinterlegt wurde.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property MessageBoxNoDoubleAssociationRecords() As String
    Get
      ' Returns the duplicate-association message.
      Return MessageBoxNoDoubleAssociationRecords_Private
    End Get
    Set(value As String)
      ' Stores the duplicate-association message.
      MessageBoxNoDoubleAssociationRecords_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Wording used when no association has been entered.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Nachricht ein, wenn kein Verband hinterlegt wurde.")>
  <ComponentModel.Category("Main CustomerSubAssociation")>
  Overridable Property MessageBoxMissingAssociation() As String
    Get
      ' Returns the missing-association message.
      Return MessageBoxMissingAssociation_Private
    End Get
    Set(value As String)
      ' Stores the missing-association message.
      MessageBoxMissingAssociation_Private = value
    End Set
  End Property

#End Region

#Region "Contact Person"

#Region "AdditionalInfo"

  ''' <summary>
  ''' Opens the contact person's additional-info group, which is grouped under "ContactPerson
  ''' AdditionalInfo". Like the association region, it is made of caption and tooltip pairs.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Zusatzinformation des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelHeadlineContactPersonAdditionalInfo_1Normal() As String
    Get
      ' Returns the additional-info headline caption.
      Return LabelHeadlineContactPersonAdditionalInfo_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the headline caption.
      LabelHeadlineContactPersonAdditionalInfo_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the additional-info headline.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Zusatzinformation des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelHeadlineContactPersonAdditionalInfo_3ToolTipNormal() As String
    Get
      ' Returns the headline tooltip.
      Return LabelHeadlineContactPersonAdditionalInfo_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the headline tooltip.
      LabelHeadlineContactPersonAdditionalInfo_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the contact person's category field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kategorie des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoCategory_1Normal() As String
    Get
      ' Returns the category caption.
      Return LabelContactPersonAdditionalInfoCategory_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the category caption.
      LabelContactPersonAdditionalInfoCategory_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the category field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kategorie des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoCategory_3ToolTipNormal() As String
    Get
      ' Returns the category tooltip.
      Return LabelContactPersonAdditionalInfoCategory_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the category tooltip.
      LabelContactPersonAdditionalInfoCategory_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the partner-type field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Partner-Art des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoMainType_1Normal() As String
    Get
      ' Returns the partner-type caption.
      Return LabelContactPersonAdditionalInfoMainType_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the partner-type caption.
      LabelContactPersonAdditionalInfoMainType_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the partner-type field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Partner-Art des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoMainType_3ToolTipNormal() As String
    Get
      ' Returns the partner-type tooltip.
      Return LabelContactPersonAdditionalInfoMainType_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the partner-type tooltip.
      LabelContactPersonAdditionalInfoMainType_3ToolTipNormal_Private = value
    End Set
  End Property


  ''' <summary>
  ''' Caption for "partner since". It stays in the ContactPerson AdditionalInfo category, unlike the
  ''' association "since" pair.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Partner seit' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoSince_1Normal() As String
    Get
      ' Returns the "since" caption.
      Return LabelContactPersonAdditionalInfoSince_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the "since" caption.
      LabelContactPersonAdditionalInfoSince_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for "partner since".
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Partner seit' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoSince_3ToolTipNormal() As String
    Get
      ' Returns the "since" tooltip.
      Return LabelContactPersonAdditionalInfoSince_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the "since" tooltip.
      LabelContactPersonAdditionalInfoSince_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the department field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Abteilung des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoDepartment_1Normal() As String
    Get
      ' Returns the department caption.
      Return LabelContactPersonAdditionalInfoDepartment_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the department caption.
      LabelContactPersonAdditionalInfoDepartment_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the department field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Abteilung des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoDepartment_3ToolTipNormal() As String
    Get
      ' Returns the department tooltip.
      Return LabelContactPersonAdditionalInfoDepartment_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the department tooltip.
      LabelContactPersonAdditionalInfoDepartment_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the job-function field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Funktion des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoFunction_1Normal() As String
    Get
      ' Returns the function caption.
      Return LabelContactPersonAdditionalInfoFunction_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the function caption.
      LabelContactPersonAdditionalInfoFunction_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the function field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Funktion des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoFunction_3ToolTipNormal() As String
    Get
      ' Returns the function tooltip.
      Return LabelContactPersonAdditionalInfoFunction_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the function tooltip.
      LabelContactPersonAdditionalInfoFunction_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the date-of-birth field. It is only label text, and no date is parsed or checked
  ''' here.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Geburtstag des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoDateOfBirth_1Normal() As String
    Get
      ' Returns the date-of-birth caption.
      Return LabelContactPersonAdditionalInfoDateOfBirth_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the date-of-birth caption.
      LabelContactPersonAdditionalInfoDateOfBirth_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the date-of-birth field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Geburtstag des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoDateOfBirth_3ToolTipNormal() As String
    Get
      ' Returns the date-of-birth tooltip.
      Return LabelContactPersonAdditionalInfoDateOfBirth_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the date-of-birth tooltip.
      LabelContactPersonAdditionalInfoDateOfBirth_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the pass-number field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Pass-Nummer des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoPassNumber_1Normal() As String
    Get
      ' Returns the pass-number caption.
      Return LabelContactPersonAdditionalInfoPassNumber_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the pass-number caption.
      LabelContactPersonAdditionalInfoPassNumber_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the pass-number field.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Pass-Nummer des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoPassNumber_3ToolTipNormal() As String
    Get
      ' Returns the pass-number tooltip.
      Return LabelContactPersonAdditionalInfoPassNumber_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the pass-number tooltip.
      LabelContactPersonAdditionalInfoPassNumber_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the pass-word field label. It holds only the label wording, not any credential.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Pass-Wort des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoPassWord_1Normal() As String
    Get
      ' Returns the pass-word label caption.
      Return LabelContactPersonAdditionalInfoPassWord_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the pass-word label caption.
      LabelContactPersonAdditionalInfoPassWord_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the pass-word field label.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Pass-Wort des Ansprechpartners' an.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  Overridable Property LabelContactPersonAdditionalInfoPassWord_3ToolTipNormal() As String
    Get
      ' Returns the pass-word label tooltip.
      Return LabelContactPersonAdditionalInfoPassWord_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the pass-word label tooltip.
      LabelContactPersonAdditionalInfoPassWord_3ToolTipNormal_Private = value
    End Set
  End Property


  ''' <summary>
  ''' Beschriftung des Labels für 'Ansprechpartner - Zusatz-Information - Online-Zugriff'
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ansprechpartner - Zusatz-Information - Online-Zugriff' ein.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_AdditionalInfo_OnlineAccess() As Text


  ''' <summary>
  ''' Beschriftung des Labels für 'Ansprechpartner - Zusatz-Information - Sonstiges'
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ansprechpartner - Zusatz-Information - Sonstiges' ein.")>
  <ComponentModel.Category("ContactPerson AdditionalInfo")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_ContactPerson_AdditionalInfo_Other() As Text

#End Region

#Region "Notice"

  ''' <summary>
  ''' The category "Address Notiz" forms its own group in a property grid, separate from the
  ''' contact-person entries in the surrounding region.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Zusatzinformation des Ansprechpartners' an.")>
  <ComponentModel.Category("Address Notiz")>
  Overridable Property LabelHeadlineAddressNotice_1Normal() As String
    Get
      ' Returns the notice headline caption.
      Return LabelHeadlineAddressNotice_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the notice headline caption.
      LabelHeadlineAddressNotice_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the address-notice headline.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Adress-Notiz' an.")>
  <ComponentModel.Category("Address Notiz")>
  Overridable Property LabelHeadlineAddressNotice_3ToolTipNormal() As String
    Get
      ' Returns the notice tooltip.
      Return LabelHeadlineAddressNotice_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the notice tooltip.
      LabelHeadlineAddressNotice_3ToolTipNormal_Private = value
    End Set
  End Property


#End Region

#Region "Address Info"

  ''' <summary>
  ''' Caption for the address-info headline, grouped under "Address Info".
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Adress-Info' an.")>
  <ComponentModel.Category("Address Info")>
  Overridable Property LabelHeadlineAddressInfo_1Normal() As String
    Get
      ' Returns the address-info caption.
      Return LabelHeadlineAddressInfo_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the address-info caption.
      LabelHeadlineAddressInfo_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the address-info headline.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Adress-Info' an.")>
  <ComponentModel.Category("Address Info")>
  Overridable Property LabelHeadlineAddressInfo_3ToolTipNormal() As String
    Get
      ' Returns the address-info tooltip.
      Return LabelHeadlineAddressInfo_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the address-info tooltip.
      LabelHeadlineAddressInfo_3ToolTipNormal_Private = value
    End Set
  End Property


#End Region

#Region "Address Bild"

  ''' <summary>
  ''' Caption for the headline above the address image or contact-person photo, grouped under
  ''' "Address Bild".
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Adress-Bild / Ansprechpartner-Foto' an.")>
  <ComponentModel.Category("Address Bild")>
  Overridable Property LabelHeadlineAddressImage_1Normal() As String
    Get
      ' Returns the image headline caption.
      Return LabelHeadlineAddressImage_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the image headline caption.
      LabelHeadlineAddressImage_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the image headline.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Adress-Bild / Ansprechpartner-Foto' an.")>
  <ComponentModel.Category("Address Bild")>
  Overridable Property LabelHeadlineAddressImage_3ToolTipNormal() As String
    Get
      ' Returns the image headline tooltip.
      Return LabelHeadlineAddressImage_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the image headline tooltip.
      LabelHeadlineAddressImage_3ToolTipNormal_Private = value
    End Set
  End Property


#End Region

#Region "Unterschrift Ansprechpartner"

  ''' <summary>
  ''' Caption for the contact-person signature headline. Its category "Partner Signatur" gives it a
  ''' separate grid group.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Unterschrift des Ansprechpartners' an.")>
  <ComponentModel.Category("Partner Signatur")>
  Overridable Property LabelHeadlineContactpersonSignature_1Normal() As String
    Get
      ' Returns the signature headline caption.
      Return LabelHeadlineContactpersonSignature_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the signature headline caption.
      LabelHeadlineContactpersonSignature_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the signature headline.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Unterschrift des Ansprechpartners' an.")>
  <ComponentModel.Category("Partner Signatur")>
  Overridable Property LabelHeadlineContactpersonSignature_3ToolTipNormal() As String
    Get
      ' Returns the signature tooltip.
      Return LabelHeadlineContactpersonSignature_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the signature tooltip.
      LabelHeadlineContactpersonSignature_3ToolTipNormal_Private = value
    End Set
  End Property

#End Region

#End Region

#Region "Main - BankConnection "

  ''' <summary>
  ''' Opens the bank-connection group. It sits outside the contact-person region, under "Main
  ''' BankConnection".
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Bankverbindung' an.")>
  <ComponentModel.Category("Main BankConnection")>
  Overridable Property LabelHeadlineMainBankConnection_1Normal() As String
    Get
      ' Returns the bank-connection headline caption.
      Return LabelHeadlineMainBankConnection_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the bank-connection headline caption.
      LabelHeadlineMainBankConnection_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Tooltip for the bank-connection headline.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Bankverbindung' an.")>
  <ComponentModel.Category("Main BankConnection")>
  Overridable Property LabelHeadlineMainBankConnection_3ToolTipNormal() As String
    Get
      ' Returns the bank-connection tooltip.
      Return LabelHeadlineMainBankConnection_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' Stores the bank-connection tooltip.
      LabelHeadlineMainBankConnection_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the headline above the bank connections already stored. Unlike the other
  ''' headlines, it has no tooltip partner.
  ''' </summary>
  <ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte MainBankverbindungen' an.")>
  <ComponentModel.Category("Main BankConnection")>
  Overridable Property LabelHeadlineMainBankConnectionRegister_1Normal() As String
    Get
      ' Returns the register headline caption.
      Return LabelHeadlineMainBankConnectionRegister_1Normal_Private
    End Get
    Set(value As String)
      ' Stores the register headline caption without altering the input headline above.
      LabelHeadlineMainBankConnectionRegister_1Normal_Private = value
    End Set
  End Property


#End Region

End Class
