Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Hauptmenü - Lieferanten-Zusatz"

    ''' <summary>
    ''' This partial class supplies the English texts for the supplier and object extra-info screens
    ''' by overriding members that LanguageOptions declares. Each override must keep the exact name
    ''' and type of its base member, or the Overrides keyword no longer compiles. The Category
    ''' string sets the group the entry appears under in a PropertyGrid. The grid matches groups by
    ''' exact string, so changing one letter moves the entry into a separate group. The Description
    ''' text appears in the grid's help pane when the entry is selected.
    ''' DesignerSerializationVisibility.Content makes the designer serializer write out the members
    ''' of the Text object rather than treat the property as one value, so edits made inside the
    ''' nested object are kept.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_DistributorNumber As Text
        Get
            ' The getter returns the backing field directly with no fallback, so an entry that was
            ' never assigned yields whatever the field was initialised with.
            Return _lbl_Main_Distributor_AdditionalInfo_DistributorNumber
        End Get
        Set(value As Text)
            ' The value is stored as given, with no validation, and a Nothing assigned here comes
            ' back from the getter unchanged. Every property below follows this same
            ' store-and-return pattern.
            _lbl_Main_Distributor_AdditionalInfo_DistributorNumber = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_CreditorNumber As Text
        Get
            ' Because this is an override with no MyBase call, a caller that holds the object
            ' through a LanguageOptions variable reaches this getter and gets this class's field,
            ' and any body the base property has is bypassed.
            Return _lbl_Main_Distributor_AdditionalInfo_CreditorNumber
        End Get
        Set(value As Text)
            ' The setter raises no change event, so a control that already copied the old caption
            ' keeps showing it until something reads the property again.
            _lbl_Main_Distributor_AdditionalInfo_CreditorNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The region headers around these members only fold the editor view and have no effect at run
    ''' time. The Category argument alone decides the grid group, and as an attribute argument it
    ''' must be a compile-time constant.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_Category As Text
        Get
            ' Each accessor pair touches only its own backing field. Setting this label caption
            ' leaves txt_Main_Distributor_AdditionalInfo_Category unchanged, even though the two
            ' share a suffix.
            Return _lbl_Main_Distributor_AdditionalInfo_Category
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_Category = value
        End Set
    End Property

    ''' <summary>
    ''' Among the five Distributor* label entries, the grid shows DistributorLock,
    ''' DistributorLockInfo, DistributorNumber, DistributorSince and then this one, because L, N, S
    ''' and T sort in that order.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_DistributorType As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_DistributorType
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_DistributorType = value
        End Set
    End Property

    ''' <summary>
    ''' The single quotes inside the description are ordinary characters in a VB string literal.
    ''' Only a double quote inside the text would have to be written twice.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferant seit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_DistributorSince As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_DistributorSince
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_DistributorSince = value
        End Set
    End Property

    ''' <summary>
    ''' Group sits between DistributorType and Other1 in the grid because G falls between D and O,
    ''' even though in the file it comes before Trade and Tour.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_Group As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_Group
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_Group = value
        End Set
    End Property

    ''' <summary>
    ''' Trade is listed last among the label entries of this group. It follows Tour and TourSort
    ''' because its second letter r comes after o.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Branche' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_Trade As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_Trade
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_Trade = value
        End Set
    End Property

    ''' <summary>
    ''' Tour is placed before TourSort in the grid, since a name that is a prefix of another sorts
    ''' first.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Tour' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_Tour As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_Tour
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_Tour = value
        End Set
    End Property

    ''' <summary>
    ''' Overrides needs a matching member in the base class. An entry added to this group by copying
    ''' a block must therefore first be declared in LanguageOptions, and it inherits the copied
    ''' Category string unless that is changed.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_TourSort As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_TourSort
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_TourSort = value
        End Set
    End Property

    ''' <summary>
    ''' Distance is the first of the D entries in the grid because "Dista" sorts before "Distr", so
    ''' it appears ahead of every Distributor* label.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Entfernung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_Distance As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_Distance
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_Distance = value
        End Set
    End Property

    ''' <summary>
    ''' ContactFrequency comes before ContactInfo in the grid, since F sorts before I, and both come
    ''' before CreditorNumber.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_ContactFrequency As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_ContactFrequency
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_ContactFrequency = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text is metadata read through reflection. Assigning a new caption through
    ''' this property leaves it unchanged, so the help pane shows the same wording whatever caption
    ''' is set.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Kontakt-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_ContactInfo As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_ContactInfo
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_ContactInfo = value
        End Set
    End Property

    ''' <summary>
    ''' DistributorLock sorts directly before DistributorLockInfo because it is a prefix of that
    ''' name. The lock caption and the lock-information caption therefore stay next to each other in
    ''' the grid.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Lieferantensperre' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_DistributorLock As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_DistributorLock
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_DistributorLock = value
        End Set
    End Property

    ''' <summary>
    ''' The DesignerSerializationVisibility setting affects only how a designer writes this property
    ''' out. It does not change what the getter or setter do at run time.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sperr-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_DistributorLockInfo As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_DistributorLockInfo
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_DistributorLockInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Other1, Other2 and Other3 carry the same description, so in the grid they can be told apart
    ''' only by their property names. Each label entry pairs with the text-field entry that has the
    ''' same suffix, lbl_…_Other1 with txt_…_Other1.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_Other1 As Text
        Get
            ' Because Other1 to Other3 share one description, a getter that returned the wrong
            ' sibling field would not show up in the help pane. Each accessor must use the field
            ' with its own digit.
            Return _lbl_Main_Distributor_AdditionalInfo_Other1
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_Other1 = value
        End Set
    End Property

    ''' <summary>
    ''' In the grid the three Other entries appear in digit order, Other1, Other2, Other3, directly
    ''' after Group and before Tour.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_Other2 As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_Other2
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_Other2 = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Distributor_AdditionalInfo_Other3 As Text
        Get
            Return _lbl_Main_Distributor_AdditionalInfo_Other3
        End Get
        Set(value As Text)
            _lbl_Main_Distributor_AdditionalInfo_Other3 = value
        End Set
    End Property

    ''' <summary>
    ''' From here on the entries caption input fields rather than labels. Each txt_ member uses the
    ''' same suffix as its lbl_ counterpart above, and that shared suffix is the only thing linking
    ''' a caption to its field in this class.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Lieferanten-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_DistributorNumber As Text
        Get
            ' The lbl_ and txt_ entries with the same suffix return separate fields. One object
            ' can therefore hold one caption for the label and a different one for its input
            ' field.
            Return _txt_Main_Distributor_AdditionalInfo_DistributorNumber
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_DistributorNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Every txt_ entry sorts after every lbl_ and msg_ entry of the group, because t follows l and
    ''' m. In the grid the field captions form the bottom block of Main_Distributor_AdditionalInfo.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kreditoren-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_CreditorNumber As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_CreditorNumber
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_CreditorNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Within the txt_ block the same name order holds as for the labels: Category,
    ''' ContactFrequency, ContactInfo and CreditorNumber come before the Distance and Distributor
    ''' entries.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_Category As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_Category
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_Category = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Lieferanten-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_DistributorType As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_DistributorType
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_DistributorType = value
        End Set
    End Property

    ''' <summary>
    ''' This description differs from the matching label entry only by "Textfeldes" instead of
    ''' "Labels". In the help pane that word is what tells a field caption from a label caption with
    ''' the same suffix.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Lieferant seit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_DistributorSince As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_DistributorSince
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_DistributorSince = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Lieferanten-Gruppe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_Group As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_Group
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_Group = value
        End Set
    End Property

    ''' <summary>
    ''' Trade again sorts to the end of its block, after TourSort, just as among the labels.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Branche' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_Trade As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_Trade
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_Trade = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Tour' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_Tour As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_Tour
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_Tour = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Tour-Sortierung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_TourSort As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_TourSort
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_TourSort = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Entfernung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_Distance As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_Distance
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_Distance = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kontakt-Rhythmus' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_ContactFrequency As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_ContactFrequency
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_ContactFrequency = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Kontakt-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_ContactInfo As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_ContactInfo
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_ContactInfo = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sperr-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_DistributorLockInfo As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_DistributorLockInfo
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_DistributorLockInfo = value
        End Set
    End Property

    ''' <summary>
    ''' These Other entries share the description with each other and the suffix pattern with their
    ''' label counterparts, so the digit in the property name is the only place they differ.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_Other1 As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_Other1
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_Other1 = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_Other2 As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_Other2
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_Other2 = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferanten-Zusatz - Sonstige Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Main_Distributor_AdditionalInfo_Other3 As Text
        Get
            Return _txt_Main_Distributor_AdditionalInfo_Other3
        End Get
        Set(value As Text)
            _txt_Main_Distributor_AdditionalInfo_Other3 = value
        End Set
    End Property

    ''' <summary>
    ''' The message entries are plain String rather than Text, so the grid edits each one as a
    ''' single value instead of a nested object. The description is joined with &amp; and vbNewLine,
    ''' which is a constant expression and therefore allowed as an attribute argument; the help pane
    ''' shows it on two lines. The message text may contain the #return# placeholder that the
    ''' description names for a line break. The getter returns the string untouched, so the token is
    ''' still present in what callers read.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Lieferanten-Nummer - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property msg_Main_Distributor_AdditionalInfo_DoubleRecord_DistributorNumber As String
        Get
            ' If no message was assigned, this returns Nothing, so anything that formats or
            ' displays the message needs a value set first.
            Return _msg_Main_Distributor_AdditionalInfo_DoubleRecord_DistributorNumber
        End Get
        Set(value As String)
            ' VB's = operator treats Nothing and "" as equal. A caller that tests this message
            ' with = cannot tell an unset message from an empty one, while Is Nothing can.
            _msg_Main_Distributor_AdditionalInfo_DoubleRecord_DistributorNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The creditor-number message follows the same rules as the supplier-number message above: it
    ''' is a plain String, any #return# token stays in place, and the value is stored and returned
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kreditor-Nummer - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property msg_Main_Distributor_AdditionalInfo_DoubleRecord_CreditorNumber As String
        Get
            ' In the grid the two message entries form a msg_ block between the lbl_ and txt_
            ' entries. CreditorNumber comes before DistributorNumber because C precedes D.
            Return _msg_Main_Distributor_AdditionalInfo_DoubleRecord_CreditorNumber
        End Get
        Set(value As String)
            _msg_Main_Distributor_AdditionalInfo_DoubleRecord_CreditorNumber = value
        End Set
    End Property

#End Region

#Region "Hauptmenü - Objekt-Zusatz"

    ''' <summary>
    ''' The button entry is typed TextType, not Text like the label and field entries. The override
    ''' has to keep that type to match the base member, and its Content serialization writes out the
    ''' members of the TextType object.
    ''' </summary>
    <System.ComponentModel.Category("Main_Object_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Objekt-Zusatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property btn_Main_Object_AdditionalInfo As TextType
        Get
            ' In the Main_Object_AdditionalInfo group btn_ sorts ahead of lbl_, so the button
            ' caption heads the group even though its type differs from the label entries below
            ' it.
            Return _btn_Main_Object_AdditionalInfo
        End Get
        Set(value As TextType)
            ' The group itself is listed below Main_Distributor_AdditionalInfo in the categorized
            ' view, because the two category names first differ at D versus O.
            _btn_Main_Object_AdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The object extra-info entries form their own grid group under Main_Object_AdditionalInfo,
    ''' separate from the supplier entries. This first label captions the screen's heading, per its
    ''' description.
    ''' </summary>
    <System.ComponentModel.Category("Main_Object_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Object_AdditionalInfo_Headline As Text
        Get
            ' The object labels sort as ExpectedDateOfEnd, Headline, Number, ObjectType,
            ' SalesVolume, StartDate. The heading caption is therefore the second label in the
            ' grid, not the first as it is in the file.
            Return _lbl_Main_Object_AdditionalInfo_Headline
        End Get
        Set(value As Text)
            _lbl_Main_Object_AdditionalInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This Number has no Distributor prefix. Although
    ''' lbl_Main_Distributor_AdditionalInfo_DistributorNumber also ends in Number, the two belong to
    ''' different groups and use different backing fields.
    ''' </summary>
    <System.ComponentModel.Category("Main_Object_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Objekt-Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Object_AdditionalInfo_Number As Text
        Get
            Return _lbl_Main_Object_AdditionalInfo_Number
        End Get
        Set(value As Text)
            _lbl_Main_Object_AdditionalInfo_Number = value
        End Set
    End Property

    ''' <summary>
    ''' An object entry added later needs this exact Main_Object_AdditionalInfo Category string.
    ''' Copying a supplier block without changing the Category would place the entry in the supplier
    ''' group.
    ''' </summary>
    <System.ComponentModel.Category("Main_Object_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Objekt-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Object_AdditionalInfo_ObjectType As Text
        Get
            Return _lbl_Main_Object_AdditionalInfo_ObjectType
        End Get
        Set(value As Text)
            _lbl_Main_Object_AdditionalInfo_ObjectType = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Object_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Umsatzplan' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Object_AdditionalInfo_SalesVolume As Text
        Get
            Return _lbl_Main_Object_AdditionalInfo_SalesVolume
        End Get
        Set(value As Text)
            _lbl_Main_Object_AdditionalInfo_SalesVolume = value
        End Set
    End Property

    ''' <summary>
    ''' StartDate is the last object label in name order. It follows SalesVolume because the second
    ''' letters compare t after a.
    ''' </summary>
    <System.ComponentModel.Category("Main_Object_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Start-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Object_AdditionalInfo_StartDate As Text
        Get
            Return _lbl_Main_Object_AdditionalInfo_StartDate
        End Get
        Set(value As Text)
            _lbl_Main_Object_AdditionalInfo_StartDate = value
        End Set
    End Property

    ''' <summary>
    ''' ExpectedDateOfEnd sorts first among the object labels even though it is declared last,
    ''' because E comes before every other initial letter in the group's label names.
    ''' </summary>
    <System.ComponentModel.Category("Main_Object_AdditionalInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Start-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Main_Object_AdditionalInfo_ExpectedDateOfEnd As Text
        Get
            Return _lbl_Main_Object_AdditionalInfo_ExpectedDateOfEnd
        End Get
        Set(value As Text)
            _lbl_Main_Object_AdditionalInfo_ExpectedDateOfEnd = value
        End Set
    End Property

#End Region

End Class
