' Stores captions, tooltip texts and list-view column headers for two customer-specific interface
' screens as overridable properties of a partial class, so a derived class can replace any single
' caption. Each property reads or writes exactly one private backing member. No property depends
' on another, and there is no required call order. The Category attribute sorts the properties
' into two sections of a property grid, and Description supplies the help text shown there.
' Setters typed Text ignore Nothing so the stored object survives, while the String-typed setters
' store whatever they receive, Nothing included.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Interface_CustomerIndividual"

#Region "Interface_CustomerIndividual_0003299_Nordwind"

    ''' <summary>
    ''' Text-typed label caption in the first category group.
    ''' DesignerSerializationVisibility.Content tells the designer serializer to emit code for the
    ''' members of the object this getter returns rather than code that assigns a new object, so
    ''' generated code edits the instance already held here.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003299_Nordwind")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Nordwind - Beleg-Merkmal Auswahl' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_talraTec_Document_DocumentNote As Text
        Get
            ' Text must be a reference type, because the setter compares it with IsNot. The caller
            ' therefore receives the same object held in the backing member, and any change made
            ' through that reference alters the stored caption directly.
            Return Me._lbl_Interface_CustomerIndividual_talraTec_Document_DocumentNote
        End Get
        Set(ByVal newValue As Text)
            ' Assigning Nothing is silently ignored and the previous Text stays in place. Example:
            ' set caption A, then assign Nothing, and the getter still returns A. Designer or
            ' loading code that passes Nothing therefore cannot blank this label.
            If newValue IsNot Nothing Then Me._lbl_Interface_CustomerIndividual_talraTec_Document_DocumentNote = newValue
        End Set
    End Property

    ''' <summary>
    ''' A second Text label in the first group, with the same storage rules. Because the property is
    ''' Overridable, a subclass override replaces both accessors, and the null guard below only
    ''' still applies if the override repeats it.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003299_Nordwind")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Nordwind - Doppelte Beleg-Kontrolle' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_talraTec_Document_ExistControl As Text
        Get
            ' Returns whatever the guarded setter last accepted. If no Text was ever assigned, it
            ' returns the backing member's initial value.
            Return Me._lbl_Interface_CustomerIndividual_talraTec_Document_ExistControl
        End Get
        Set(ByVal newValue As Text)
            ' Same guard as above: only a non-Nothing Text replaces the stored one, so repeated
            ' Nothing assignments are no-ops.
            If newValue IsNot Nothing Then Me._lbl_Interface_CustomerIndividual_talraTec_Document_ExistControl = newValue
        End Set
    End Property

    ''' <summary>
    ''' Headline caption stored as a plain String. It carries no DesignerSerializationVisibility
    ''' attribute, so the designer serializer falls back to the default Visible mode and writes the
    ''' string value itself.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003299_Nordwind")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Nordwind - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_talraTec_Document_Import_1Normal() As String
        Get
            ' String is immutable, so a caller cannot change the caption through the returned
            ' value; only the setter changes it.
            Return Me.LabelHeadline_Interface_CustomerIndividual_talraTec_Document_Import_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' No guard here: Nothing and empty strings are stored as given, so the getter can
            ' return Nothing. Code that puts this text on a control must cope with that.
            Me.LabelHeadline_Interface_CustomerIndividual_talraTec_Document_Import_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip text paired with the headline above. The two use separate backing members, so
    ''' setting one never changes the other.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003299_Nordwind")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Nordwind - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_talraTec_Document_Import_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_Interface_CustomerIndividual_talraTec_Document_Import_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Unguarded like the headline setter. Assigning Nothing clears any earlier tooltip
            ' text instead of keeping it.
            Me.LabelHeadline_Interface_CustomerIndividual_talraTec_Document_Import_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Interface_CustomerIndividual_0003392_BelroLix"

    ''' <summary>
    ''' The second category group starts here. Because the Category string changes, a property grid
    ''' lists the following members in their own section, apart from the four above.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - BelroLix - Info zur Auswahl der Abgleich-Datei' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0003392_BelroLix_Document_ImportFileSelection As Text
        Get
            ' Returns the held Text object itself, so edits through it affect this caption for
            ' every later reader of this property.
            Return Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Document_ImportFileSelection
        End Get
        Set(ByVal newValue As Text)
            ' Example: set caption B, then assign Nothing, and the getter keeps returning B. Only
            ' another non-Nothing Text replaces it.
            If newValue IsNot Nothing Then Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Document_ImportFileSelection = newValue
        End Set
    End Property

    ''' <summary>
    ''' Text label in the second group. As with every Text label here, the getter hands out the held
    ''' object and the setter accepts only a non-Nothing Text.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - BelroLix - Lieferant-Auswahl' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0003392_BelroLix_Document_Date As Text
        Get
            Return Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Document_Date
        End Get
        Set(ByVal newValue As Text)
            ' Nothing is dropped without an error or exception, so a caller cannot tell from this
            ' setter whether the assignment took effect.
            If newValue IsNot Nothing Then Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Document_Date = newValue
        End Set
    End Property

    ''' <summary>
    ''' The first group has a property with the same ExistControl suffix. The two use distinct
    ''' backing members, so setting one leaves the other untouched.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - BelroLix - Doppelte Beleg-Kontrolle' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0003392_BelroLix_Document_ExistControl As Text
        Get
            Return Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Document_ExistControl
        End Get
        Set(ByVal newValue As Text)
            ' The guard keeps a Text object in place for designer code that, under Content
            ' visibility, writes into this object's members.
            If newValue IsNot Nothing Then Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Document_ExistControl = newValue
        End Set
    End Property

    ''' <summary>
    ''' Headline for the document section of the second group. Like the other LabelHeadline
    ''' properties, it has no Content attribute and is serialized as a plain string value.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - BelroLix - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Document_Import_1Normal() As String
        Get
            Return Me.LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Document_Import_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the given string as is, Nothing included. An empty string and Nothing are
            ' kept as two different states.
            Me.LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Document_Import_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip text for the headline above. It is independent of that headline, so a subclass may
    ''' override one and leave the other unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - BelroLix - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Document_Import_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Document_Import_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Unguarded: the last assignment wins, even when it is Nothing.
            Me.LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Document_Import_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The first of three Text labels for the customer-export section of the second group. It
    ''' follows the same guarded pattern as the document-side labels.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - BelroLix - Info zur Auswahl der Abgleich-Datei' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0003392_BelroLix_Customer_ExportFileSelection As Text
        Get
            Return Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Customer_ExportFileSelection
        End Get
        Set(ByVal newValue As Text)
            ' Ignores Nothing, so the previously stored Text for this selection hint remains
            ' readable.
            If newValue IsNot Nothing Then Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Customer_ExportFileSelection = newValue
        End Set
    End Property

    ''' <summary>
    ''' Text label for the all-records export option. Nothing here links it to the active-records
    ''' label below, so both can hold captions at once.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - BelroLix - Export alle Datensätze' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0003392_BelroLix_Customer_ExportAllRecords As Text
        Get
            Return Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Customer_ExportAllRecords
        End Get
        Set(ByVal newValue As Text)
            ' Example: after a valid Text has been stored, assigning Nothing leaves the getter
            ' returning that same object.
            If newValue IsNot Nothing Then Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Customer_ExportAllRecords = newValue
        End Set
    End Property

    ''' <summary>
    ''' Text label for the active-records export option. Its storage is independent of the
    ''' all-records label above.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - BelroLix - Export aktive Datensätze' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0003392_BelroLix_Customer_ExportActiveRecords As Text
        Get
            Return Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Customer_ExportActiveRecords
        End Get
        Set(ByVal newValue As Text)
            ' The null guard means a subclass or designer code cannot reset this caption to
            ' Nothing through the setter.
            If newValue IsNot Nothing Then Me._lbl_Interface_CustomerIndividual_0003392_BelroLix_Customer_ExportActiveRecords = newValue
        End Set
    End Property

    ''' <summary>
    ''' Headline for the customer-export section, stored as a plain String without a Content
    ''' attribute.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - BelroLix - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Customer_Export_1Normal() As String
        Get
            Return Me.LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Customer_Export_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Unguarded assignment: Nothing replaces any caption stored before.
            Me.LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Customer_Export_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip paired with the export headline above, with its own backing member.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - BelroLix - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Customer_Export_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Customer_Export_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Last assignment wins. Example: set "T", then Nothing, and the getter returns
            ' Nothing.
            Me.LabelHeadline_Interface_CustomerIndividual_0003392_BelroLix_Customer_Export_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The list-view column header captions start here. Each is a String with an unguarded setter,
    ''' so unlike the Text labels above, assigning Nothing replaces the stored caption.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Matchcode As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Matchcode
        End Get
        Set(ByVal newValue As String)
            ' Example: assign "M", then Nothing, and the getter now returns Nothing instead of
            ' "M".
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Matchcode = newValue
        End Set
    End Property

    ''' <summary>
    ''' First of three company-name column captions. The three are separate backing members, and
    ''' none is derived from another.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Firmenbezeichnung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Company1 As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Company1
        End Get
        Set(ByVal newValue As String)
            ' Plain store with no validation. Empty strings, Nothing and very long strings are all
            ' kept as given.
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Company1 = newValue
        End Set
    End Property

    ''' <summary>
    ''' Second company-name column caption, set independently of the first and third.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Firmenbezeichnung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Company2 As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Company2
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Company2 = newValue
        End Set
    End Property

    ''' <summary>
    ''' Third company-name column caption. An override of one of these three does not affect the
    ''' other two.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Firmenbezeichnung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Company3 As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Company3
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Company3 = newValue
        End Set
    End Property

    ''' <summary>
    ''' Postcode column caption. The value is stored only as display text and is never parsed or
    ''' checked here.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - PLZ' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Postcode As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Postcode
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Postcode = newValue
        End Set
    End Property

    ''' <summary>
    ''' City column caption, with the same unguarded String storage as the other column headers.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Ort' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_City As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_City
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_City = newValue
        End Set
    End Property

    ''' <summary>
    ''' Street column caption. The house-number captions below have their own members, so there is
    ''' no combined address caption here.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Straße' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Street As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Street
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Street = newValue
        End Set
    End Property

    ''' <summary>
    ''' House-number column caption, kept separate from the add-on caption that follows.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Hausnummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_HouseNumber As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_HouseNumber
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_HouseNumber = newValue
        End Set
    End Property

    ''' <summary>
    ''' Caption for the house-number add-on column. Assigning it never changes the house-number
    ''' caption above.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Hausnummer-Zusatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_HouseNumberAddOn As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_HouseNumberAddOn
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_HouseNumberAddOn = newValue
        End Set
    End Property

    ''' <summary>
    ''' Phone column caption. Each contact-channel caption (phone, fax, fax 2, e-mail) has its own
    ''' backing member.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Telefon' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Phone As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Phone
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Phone = newValue
        End Set
    End Property

    ''' <summary>
    ''' First fax column caption. The second fax caption is a separate property further down.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Telefax' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Fax As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Fax
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Fax = newValue
        End Set
    End Property

    ''' <summary>
    ''' E-mail column caption. The text is stored verbatim; its format is not checked.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - E-Mail' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_EMail As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_EMail
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_EMail = newValue
        End Set
    End Property

    ''' <summary>
    ''' Caption for the first contact-person column, independent of the second.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Ansprechpartner 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Cp1 As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Cp1
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Cp1 = newValue
        End Set
    End Property

    ''' <summary>
    ''' Caption for the second contact-person column. Setting Nothing here leaves the first
    ''' contact-person caption unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Ansprechpartner 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Cp2 As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Cp2
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Cp2 = newValue
        End Set
    End Property

    ''' <summary>
    ''' Customer-type column caption, stored as a plain String.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Kunden-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_MainType As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_MainType
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_MainType = newValue
        End Set
    End Property

    ''' <summary>
    ''' Category column caption. This is only the header text; the System.ComponentModel.Category
    ''' attribute above it is a separate thing that only groups the property in a property grid.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Category As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Category
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Category = newValue
        End Set
    End Property

    ''' <summary>
    ''' Trade column caption, with the same pass-through getter and setter as the other column
    ''' headers.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Branche' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Trade As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Trade
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Trade = newValue
        End Set
    End Property

    ''' <summary>
    ''' Tour column caption. Because it is Overridable, a subclass can return its own text here
    ''' without touching the backing member.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Tour' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Tour As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Tour
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Tour = newValue
        End Set
    End Property

    ''' <summary>
    ''' Contact column caption, separate from the two contact-person captions above.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Kontakt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Contact As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Contact
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Contact = newValue
        End Set
    End Property

    ''' <summary>
    ''' Caption for the second fax column. It does not fall back to the first fax caption when left
    ''' unset.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Telefax 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Fax2 As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Fax2
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Fax2 = newValue
        End Set
    End Property

    ''' <summary>
    ''' Association column caption, stored verbatim through the unguarded setter.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Verband' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Association As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Association
        End Get
        Set(ByVal newValue As String)
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Association = newValue
        End Set
    End Property

    ''' <summary>
    ''' Agent column caption, the last header of the customer-export list view. Like every String
    ''' property here, it returns Nothing if Nothing was last assigned.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003392_BelroLix")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Schnittstellen - BelroLix - Kunden-Export - Vertreter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Agent As String
        Get
            Return Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Agent
        End Get
        Set(ByVal newValue As String)
            ' Unguarded store, matching the other column captions. The value assigned last is the
            ' one the getter returns.
            Me._lsv_clm_Interface_CustomerIndividual_0003392_BelroLix_Customer_Agent = newValue
        End Set
    End Property

#End Region

#End Region

End Class
