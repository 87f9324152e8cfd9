Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "LanguageOptions - LabelHeadline"

#Region "Public Property-Part"

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kunden'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kunden' an.")>
  Public Overridable Property LabelHeadlineCustomerSearch_1Normal() As String
    Get
      ' The Category attribute above only groups this entry in the property grid, and the
      ' Description only fills the grid's help pane. Neither one changes the stored caption, so
      ' rewording them has no effect on the text a screen receives.
      Return LabelHeadlineCustomerSearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      ' The setter stores the value as given, with no null check, trimming or length limit.
      ' Nothing is raised to signal the change, so code that read the old caption keeps it until
      ' it reads the property again. Every setter in this region follows this rule.
      LabelHeadlineCustomerSearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kunden'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Tooltip- Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kunden' an.")>
  Public Overridable Property LabelHeadlineCustomerSearch_3ToolTipNormal() As String
    Get
      ' The tooltip has its own field, separate from the caption. Setting one never touches the
      ' other, so changing a headline completely means setting both properties of the pair.
      Return LabelHeadlineCustomerSearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineCustomerSearch_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Lieferanten'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
 System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Lieferanten' an.")>
  Public Overridable Property LabelHeadlineDistributorSearch_1Normal() As String
    Get
      ' Because the property is Overridable, a derived class can replace this getter. The
      ' property grid and all other callers then receive the override's text instead of this
      ' field's.
      Return LabelHeadlineDistributorSearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      ' A derived class that overrides only the setter, or only the getter, can leave the two
      ' out of step. The value written here is then not necessarily what a later read returns.
      LabelHeadlineDistributorSearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Lieferanten'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Lieferanten' an.")>
  Public Overridable Property LabelHeadlineDistributorSearch_3ToolTipNormal() As String
    Get
      Return LabelHeadlineDistributorSearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineDistributorSearch_3ToolTipNormal_Private = Value
    End Set
  End Property


  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Vertreter'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
 System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Vertreter' an.")>
  Public Overridable Property LabelHeadlineAgentSearch_1Normal() As String
    Get
      Return LabelHeadlineAgentSearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAgentSearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Vertreter'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Vertreter' an.")>
  Public Overridable Property LabelHeadlineAgentSearch_3ToolTipNormal() As String
    Get
      Return LabelHeadlineAgentSearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAgentSearch_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Verbände'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Verbände' an.")>
  Public Overridable Property LabelHeadlineAssociationSearch_1Normal() As String
    Get
      Return LabelHeadlineAssociationSearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAssociationSearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Verbände'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Verbände' an.")>
  Public Overridable Property LabelHeadlineAssociationSearch_3ToolTipNormal() As String
    Get
      Return LabelHeadlineAssociationSearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAssociationSearch_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Mitarbeiter'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
 System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Mitarbeiter' an.")>
  Public Overridable Property LabelHeadlineUserSearch_1Normal() As String
    Get
      Return LabelHeadlineUserSearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineUserSearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Mitarbeiter'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Tooltip- Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Mitarbeiter' an.")>
  Public Overridable Property LabelHeadlineUserSearch_3ToolTipNormal() As String
    Get
      Return LabelHeadlineUserSearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineUserSearch_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Hersteller'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Hersteller' an.")>
  Public Overridable Property LabelHeadlineProducerSearch_1Normal() As String
    Get
      Return LabelHeadlineProducerSearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineProducerSearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Hersteller'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Hersteller' an.")>
  Public Overridable Property LabelHeadlineProducerSearch_3ToolTipNormal() As String
    Get
      Return LabelHeadlineProducerSearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineProducerSearch_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Währungen'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Währungen' an.")>
  Public Overridable Property LabelHeadlineCurrencySearch_1Normal() As String
    Get
      Return LabelHeadlineCurrencySearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineCurrencySearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Währungen'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Währungen' an.")>
  Public Overridable Property LabelHeadlineCurrencySearch_3ToolTipNormal() As String
    Get
      Return LabelHeadlineCurrencySearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineCurrencySearch_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Adresse'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Adresse' an.")>
  Public Overridable Property LabelHeadlineAddressSearch_1Normal() As String
    Get
      Return LabelHeadlineAddressSearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAddressSearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Adresse'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Adresse' an.")>
  Public Overridable Property LabelHeadlineAddressSearch_3ToolTipNormal() As String
    Get
      Return LabelHeadlineAddressSearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAddressSearch_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Ansprechpartner'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Ansprechpartner' an.")>
  Public Overridable Property LabelHeadlineAddressContactPersonSearch_1Normal() As String
    Get
      Return LabelHeadlineAddressContactPersonSearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAddressContactPersonSearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Ansprechpartner'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Ansprechpartner' an.")>
  Public Overridable Property LabelHeadlineAddressContactPersonSearch_3ToolTipNormal() As String
    Get
      Return LabelHeadlineAddressContactPersonSearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAddressContactPersonSearch_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Listen'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Listen' an.")>
  Public Overridable Property LabelHeadlineReportSearch_1Normal() As String
    Get
      Return LabelHeadlineReportSearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineReportSearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Listen'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Listen' an.")>
  Public Overridable Property LabelHeadlineReportSearch_3ToolTipNormal() As String
    Get
      Return LabelHeadlineReportSearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineReportSearch_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Brief/Fax -Vorlagen'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Brief/Fax -Vorlagen' an.")>
  Public Overridable Property LabelHeadlineTextProcessingSearch_1Normal() As String
    Get
      Return LabelHeadlineTextProcessingSearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineTextProcessingSearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Brief/Fax -Vorlagen'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Brief/Fax -Vorlagen' an.")>
  Public Overridable Property LabelHeadlineTextProcessingSearch_3ToolTipNormal() As String
    Get
      Return LabelHeadlineTextProcessingSearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineTextProcessingSearch_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Server-Tapi'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Server-Tapi' an.")>
  Public Overridable Property LabelHeadlineCtiServerTapiSearch_1Normal() As String
    Get
      Return LabelHeadlineCtiServerTapiSearch_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineCtiServerTapiSearch_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Server-Tapi'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Server-Tapi' an.")>
  Public Overridable Property LabelHeadlineCtiServerTapiSearch_3ToolTipNormal() As String
    Get
      Return LabelHeadlineCtiServerTapiSearch_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineCtiServerTapiSearch_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Lieferanten-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Lieferanten-Auswahl' an.")>
  Public Overridable Property LabelHeadlineDistributorSelection_1Normal() As String
    Get
      Return LabelHeadlineDistributorSelection_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineDistributorSelection_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Lieferanten-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Lieferanten-Auswahl' an.")>
  Public Overridable Property LabelHeadlineDistributorSelection_3ToolTipNormal() As String
    Get
      Return LabelHeadlineDistributorSelection_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineDistributorSelection_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Vertreter-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Vertreter-Auswahl' an.")>
  Public Overridable Property LabelHeadlineAgentSelection_1Normal() As String
    Get
      Return LabelHeadlineAgentSelection_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAgentSelection_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Vertreter-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Vertreter-Auswahl' an.")>
  Public Overridable Property LabelHeadlineAgentSelection_3ToolTipNormal() As String
    Get
      Return LabelHeadlineAgentSelection_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAgentSelection_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Ansprechpartner-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Ansprechpartner-Auswahl' an.")>
  Public Overridable Property LabelHeadlineContactPersonSelection_1Normal() As String
    Get
      Return LabelHeadlineContactPersonSelection_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineContactPersonSelection_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Ansprechpartner-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Ansprechpartner-Auswahl' an.")>
  Public Overridable Property LabelHeadlineContactPersonSelection_3ToolTipNormal() As String
    Get
      Return LabelHeadlineContactPersonSelection_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineContactPersonSelection_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Sperr-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("Lock"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Sperr-Auswahl' an.")>
  Public Overridable Property LabelHeadline_LockSelection_1Normal() As String
    Get
      ' Category "Lock" puts this pair in its own property grid group, apart from the
      ' "LabelHeadline" group, even though the name starts with LabelHeadline. Moving the pair
      ' into that group means changing the Category on both the caption and the tooltip
      ' property.
      Return LabelHeadline_LockSelection_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_LockSelection_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Sperr-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("Lock"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Sperr-Auswahl' an.")>
  Public Overridable Property LabelHeadline_LockSelection_3ToolTipNormal() As String
    Get
      ' This Category must stay equal to the caption's. Otherwise the caption and tooltip for
      ' the same headline appear in different grid groups.
      Return LabelHeadline_LockSelection_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_LockSelection_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Erledigt-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("Complete"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Erledigt-Auswahl' an.")>
  Public Overridable Property LabelHeadline_CompleteSelection_1Normal() As String
    Get
      ' Category "Complete" gives this pair a grid group of its own, separate from both "Lock"
      ' and "LabelHeadline".
      Return LabelHeadline_CompleteSelection_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_CompleteSelection_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Erledigt-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("Complete"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Erledigt-Auswahl' an.")>
  Public Overridable Property LabelHeadline_CompleteSelection_3ToolTipNormal() As String
    Get
      ' This matches the caption's "Complete" category, so both texts for the selection stay
      ' side by side in the grid.
      Return LabelHeadline_CompleteSelection_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_CompleteSelection_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Beendet-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("End"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Beendet-Auswahl' an.")>
  Public Overridable Property LabelHeadline_EndSelection_1Normal() As String
    Get
      ' Category "End" forms another separate grid group that holds only this caption and its
      ' tooltip.
      Return LabelHeadline_EndSelection_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_EndSelection_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Beendet-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("End"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Beendet-Auswahl' an.")>
  Public Overridable Property LabelHeadline_EndSelection_3ToolTipNormal() As String
    Get
      ' This matches the caption's "End" category, keeping the pair together in the grid.
      Return LabelHeadline_EndSelection_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_EndSelection_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Testversand'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("MailTest"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Testversand' an.")>
  Public Overridable Property LabelHeadline_MailTestSelection_1Normal() As String
    Get
      ' Category "MailTest" groups this pair apart from every other headline in this region.
      Return LabelHeadline_MailTestSelection_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_MailTestSelection_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Testversand-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("MailTest"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Testversand-Auswahl' an.")>
  Public Overridable Property LabelHeadline_MailTestSelection_3ToolTipNormal() As String
    Get
      ' This matches the caption's "MailTest" category, so the caption and tooltip stay together
      ' in one grid group.
      Return LabelHeadline_MailTestSelection_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_MailTestSelection_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Sachbearbeiter-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline_"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Sachbearbeiter-Auswahl' an.")>
  Public Overridable Property LabelHeadline_ReminderAdministratorSelection_1Normal() As String
    Get
      ' Category names are compared as exact strings. "LabelHeadline_", with its trailing
      ' underscore, therefore forms a grid group separate from "LabelHeadline". The two reminder
      ' selection pairs appear there, not with the other headlines.
      Return LabelHeadline_ReminderAdministratorSelection_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_ReminderAdministratorSelection_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Sachbearbeiter-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline_"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Sachbearbeiter-Auswahl' an.")>
  Public Overridable Property LabelHeadline_ReminderAdministratorSelection_3ToolTipNormal() As String
    Get
      ' The tooltip repeats the caption's "LabelHeadline_" category. Changing only one of them
      ' would split the pair across two groups.
      Return LabelHeadline_ReminderAdministratorSelection_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_ReminderAdministratorSelection_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Kennung-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline_"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kennung-Auswahl' an.")>
  Public Overridable Property LabelHeadline_ReminderIdentifierSelection_1Normal() As String
    Get
      ' This pair belongs to the same "LabelHeadline_" group as the administrator selection pair
      ' above. These four properties make up that entire group in this region.
      Return LabelHeadline_ReminderIdentifierSelection_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_ReminderIdentifierSelection_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kennung-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline_"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kennung-Auswahl' an.")>
  Public Overridable Property LabelHeadline_ReminderIdentifierSelection_3ToolTipNormal() As String
    Get
      Return LabelHeadline_ReminderIdentifierSelection_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadline_ReminderIdentifierSelection_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Normal'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Normal' an.")>
  Public Overridable Property LabelHeadlineSearchSelectionNormal_1Normal() As String
    Get
      ' This pair returns to the "LabelHeadline" group. Every pair from here to the end of the
      ' region uses that category.
      Return LabelHeadlineSearchSelectionNormal_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSearchSelectionNormal_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Normal'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Normal' an.")>
  Public Overridable Property LabelHeadlineSearchSelectionNormal_3ToolTipNormal() As String
    Get
      Return LabelHeadlineSearchSelectionNormal_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSearchSelectionNormal_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Kommunikation'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Kommunikation' an.")>
  Public Overridable Property LabelHeadlineSearchSelectionCommunication_1Normal() As String
    Get
      Return LabelHeadlineSearchSelectionCommunication_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSearchSelectionCommunication_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Kommunikation'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Kommunikation' an.")>
  Public Overridable Property LabelHeadlineSearchSelectionCommunication_3ToolTipNormal() As String
    Get
      Return LabelHeadlineSearchSelectionCommunication_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSearchSelectionCommunication_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Wiedervorlage'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Wiedervorlage' an.")>
  Public Overridable Property LabelHeadlineSearchSelectionReminder_1Normal() As String
    Get
      Return LabelHeadlineSearchSelectionReminder_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSearchSelectionReminder_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Wiedervorlage'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Wiedervorlage' an.")>
  Public Overridable Property LabelHeadlineSearchSelectionReminder_3ToolTipNormal() As String
    Get
      Return LabelHeadlineSearchSelectionReminder_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSearchSelectionReminder_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Ereignis'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Ereignis' an.")>
  Public Overridable Property LabelHeadlineSearchSelectionEvent_1Normal() As String
    Get
      Return LabelHeadlineSearchSelectionEvent_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSearchSelectionEvent_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Ereignis'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Ereignis' an.")>
  Public Overridable Property LabelHeadlineSearchSelectionEvent_3ToolTipNormal() As String
    Get
      Return LabelHeadlineSearchSelectionEvent_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSearchSelectionEvent_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Beleg'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Beleg' an.")>
  Public Overridable Property LabelHeadlineSearchSelectionDocument_1Normal() As String
    Get
      Return LabelHeadlineSearchSelectionDocument_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSearchSelectionDocument_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Beleg'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Auswahl Suche-Beleg' an.")>
  Public Overridable Property LabelHeadlineSearchSelectionDocument_3ToolTipNormal() As String
    Get
      Return LabelHeadlineSearchSelectionDocument_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSearchSelectionDocument_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Speicher-Information'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Speicher-Information' an.")>
  Public Overridable Property LabelHeadlineSaveInfo_1Normal() As String
    Get
      Return LabelHeadlineSaveInfo_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSaveInfo_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Speicher-Information'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Speicher-Information' an.")>
  Public Overridable Property LabelHeadlineSaveInfo_3ToolTipNormal() As String
    Get
      Return LabelHeadlineSaveInfo_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineSaveInfo_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Stammsatz-Verkettung'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Stammsatz-Verkettung' an.")>
  Public Overridable Property LabelHeadlineAddressLinking_1Normal() As String
    Get
      Return LabelHeadlineAddressLinking_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAddressLinking_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Stammsatz-Verkettung'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Stammsatz-Verkettung' an.")>
  Public Overridable Property LabelHeadlineAddressLinking_3ToolTipNormal() As String
    Get
      Return LabelHeadlineAddressLinking_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineAddressLinking_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Dokument-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Dokument-Auswahl' an.")>
  Public Overridable Property LabelHeadlineLetter_1Normal() As String
    Get
      Return LabelHeadlineLetter_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineLetter_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Dokument-Auswahl'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Dokument-Auswahl' an.")>
  Public Overridable Property LabelHeadlineLetter_3ToolTipNormal() As String
    Get
      Return LabelHeadlineLetter_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineLetter_3ToolTipNormal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Briefe'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Briefe' an.")>
  Public Overridable Property LabelHeadlineLetterAddressRegister_1Normal() As String
    Get
      Return LabelHeadlineLetterAddressRegister_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineLetterAddressRegister_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Briefe'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Briefe' an.")>
  Public Overridable Property LabelHeadlineLetterAddressRegister_3ToolTipNormal() As String
    Get
      Return LabelHeadlineLetterAddressRegister_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineLetterAddressRegister_3ToolTipNormal_Private = Value
    End Set
  End Property


  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Briefe'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Briefe' an.")>
  Public Overridable Property LabelHeadlineLetterContactPersonRegister_1Normal() As String
    Get
      ' The contact person letter caption is stored apart from the address letter caption above.
      ' Setting one leaves the other unchanged.
      Return LabelHeadlineLetterContactPersonRegister_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineLetterContactPersonRegister_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ansprechpartner-Briefe'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ansprechpartner-Briefe' an.")>
  Public Overridable Property LabelHeadlineLetterContactPersonRegister_3ToolTipNormal() As String
    Get
      Return LabelHeadlineLetterContactPersonRegister_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineLetterContactPersonRegister_3ToolTipNormal_Private = Value
    End Set
  End Property


  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Newsletter'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Newsletter' an.")>
  Public Overridable Property LabelHeadlineNewsletterAddressRegister_1Normal() As String
    Get
      Return LabelHeadlineNewsletterAddressRegister_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineNewsletterAddressRegister_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Newsletter'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Newsletter' an.")>
  Public Overridable Property LabelHeadlineNewsletterAddressRegister_3ToolTipNormal() As String
    Get
      Return LabelHeadlineNewsletterAddressRegister_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineNewsletterAddressRegister_3ToolTipNormal_Private = Value
    End Set
  End Property


  '' <summary>
  '' Liefert oder setzt die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Newsletter'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Newsletter' an.")>
  Public Overridable Property LabelHeadlineNewsletterContactPersonRegister_1Normal() As String
    Get
      ' The contact person newsletter caption is likewise stored apart from the address
      ' newsletter caption above. Each pair keeps its own two fields.
      Return LabelHeadlineNewsletterContactPersonRegister_1Normal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineNewsletterContactPersonRegister_1Normal_Private = Value
    End Set
  End Property

  '' <summary>
  '' Liefert oder setzt die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ansprechpartner-Newsletter'.
  '' </summary>
  '' <value>Die Beschriftung.</value>
  '' <returns>Die Beschriftung.</returns>
  <System.ComponentModel.Category("LabelHeadline"),
  System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Ansprechpartner-Newsletter' an.")>
  Public Overridable Property LabelHeadlineNewsletterContactPersonRegister_3ToolTipNormal() As String
    Get
      Return LabelHeadlineNewsletterContactPersonRegister_3ToolTipNormal_Private
    End Get
    Set(ByVal Value As String)
      LabelHeadlineNewsletterContactPersonRegister_3ToolTipNormal_Private = Value
    End Set
  End Property

#End Region

#End Region ' LabelHeadline

End Class
