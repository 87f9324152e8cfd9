Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Each String property here passes straight through to its _Private field. Nothing is checked,
    ''' so Nothing and empty strings are stored and returned exactly as assigned. The properties are
    ''' Overridable, so a derived class can return other text without touching the field. Category
    ''' picks the property grid group, and Description is the help text shown for the selected
    ''' property.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kunde - Sonstige-Info 1' ein.")> _
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo1_3ToolTipNormal() As String
        Get
            ' The getter adds no fallback or default text. It returns whatever the field holds at
            ' that moment, including its initial value if nothing was ever assigned. A derived
            ' override that skips MyBase never reaches this field.
            Return Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Last write wins: assigning "Tip A" and then "Tip B" leaves only "Tip B". No change
            ' event is raised, so a control that already copied "Tip A" keeps showing it until it
            ' reads the property again.
            Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the second other-info label. Caption and tooltip are tied only by the shared
    ''' stem of their names and the _1Normal / _3ToolTipNormal endings. Nothing in these accessors
    ''' keeps the two texts in step.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kunde - Sonstige-Info 2' ein.")> _
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo2_1Normal() As String
        Get
            Return Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo2_1Normal_Private
        End Get
        Set(value As String)
            ' Assigning "" reads back as "", and assigning Nothing reads back as Nothing. A
            ' consumer that tests with Is Nothing therefore treats the two cases differently from
            ' one that uses String.IsNullOrEmpty.
            Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Description takes a constant argument, as every attribute argument must. This German help
    ''' text is fixed when the code is built and does not follow whatever language text the
    ''' properties hold at run time.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kunde - Sonstige-Info 2' ein.")> _
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo2_3ToolTipNormal() As String
        Get
            ' Reading has no side effects, so the property grid or any caller may read this
            ' repeatedly without changing state.
            Return Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Third other-info caption. The OtherInfo1 to OtherInfo3 entries in this group repeat one
    ''' pattern: a caption property and a tooltip property, each with its own field. A further entry
    ''' means another such pair with two new fields.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kunde - Sonstige-Info 3' ein.")> _
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo3_1Normal() As String
        Get
            Return Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo3_1Normal_Private
        End Get
        Set(value As String)
            Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo3_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' To change what this property returns, a derived class overrides the whole property. VB does
    ''' not let an override replace only the Get or only the Set of a read-write property, so both
    ''' accessors must be written.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kunde - Sonstige-Info 3' ein.")> _
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo3_3ToolTipNormal() As String
        Get
            Return Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' String is immutable in .NET, so no later change made through the caller's variable
            ' can alter the text held in this field.
            Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerOtherInfo3_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the lock-info label of the customer filter. It lands in the same grid group as
    ''' the other-info labels only because its Category text is the same character for character.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Suchfilter Kunde - Sperr-Info 1' ein.")> _
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerLockInfo_1Normal() As String
        Get
            ' If a derived class overrides this property, reads through the property return the
            ' override's text, while this field keeps whatever was last stored here.
            Return Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerLockInfo_1Normal_Private
        End Get
        Set(value As String)
            Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerLockInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the lock-info label. It carries the same Category string as its caption, so both
    ''' appear in the same grid group.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Suchfilter Kunde - Sperr-Info 1' ein.")> _
    Public Overridable Property Label_Report_SearchFilterCustomerAdditionalInfo_CustomerLockInfo_3ToolTipNormal() As String
        Get
            Return Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerLockInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.Label_Report_SearchFilterCustomerAdditionalInfo_CustomerLockInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This group uses the category string "Report_SearchFilter_Customer_AdditionalInfo". That is a
    ''' different string from "ReportSearch_CustomerAdditionalInfo" used above, so the property grid
    ''' shows two separate groups. Properties share a group only when the category text matches
    ''' exactly.
    ''' </summary>
    <Category("Report_SearchFilter_Customer_AdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kunde-Zusatzinfo - von Kunde seit' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_SearchFilter_Customer_AdditionalInfo_CustomerSinceFrom() As Text
        Get
            ' The stored Text reference is returned as is. A caller that changes members of the
            ' returned object changes what every later read sees, and under Content serialization
            ' this is how the designer's edits reach the stored object.
            Return Me._txt_Report_SearchFilter_Customer_AdditionalInfo_CustomerSinceFrom
        End Get
        Set(value As Text)
            ' A Nothing value is ignored, so the Text object held before stays in place and the
            ' getter keeps returning it. The same rule applies to every txt_ property in this
            ' group. With DesignerSerializationVisibility.Content, the designer writes the members
            ' of that object rather than assigning a new reference.
            If value IsNot Nothing Then Me._txt_Report_SearchFilter_Customer_AdditionalInfo_CustomerSinceFrom = value
        End Set
    End Property

    ''' <summary>
    ''' Upper-bound counterpart of CustomerSinceFrom. The from and to captions are separate Text
    ''' objects in separate fields, so changing one caption leaves the other as it was.
    ''' </summary>
    <Category("Report_SearchFilter_Customer_AdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kunde-Zusatzinfo - bis Kunde seit' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_SearchFilter_Customer_AdditionalInfo_CustomerSinceTo() As Text
        Get
            ' Until a non-Nothing Text is assigned, this returns whatever the field started with.
            ' Once one is stored, the setter offers no way back to Nothing: the property can be
            ' replaced but never cleared.
            Return Me._txt_Report_SearchFilter_Customer_AdditionalInfo_CustomerSinceTo
        End Get
        Set(value As Text)
            ' Worked case: assign T1, then Nothing, then T2. Reads after each step give T1, T1 and
            ' T2, because only the Nothing step is skipped.
            If value IsNot Nothing Then Me._txt_Report_SearchFilter_Customer_AdditionalInfo_CustomerSinceTo = value
        End Set
    End Property

    ''' <summary>
    ''' Caption text for the customer number filter field, in the same Text-typed group as the
    ''' customer-since captions above.
    ''' </summary>
    <Category("Report_SearchFilter_Customer_AdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kunde-Zusatzinfo - Kundennummer' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_SearchFilter_Customer_AdditionalInfo_CustomerNumber() As Text
        Get
            Return Me._txt_Report_SearchFilter_Customer_AdditionalInfo_CustomerNumber
        End Get
        Set(value As Text)
            ' The Nothing test compares only the reference. It does not look inside the Text, so
            ' an object whose own members are empty or Nothing is still accepted and stored.
            If value IsNot Nothing Then Me._txt_Report_SearchFilter_Customer_AdditionalInfo_CustomerNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Caption text for the debitor number filter field. It has its own field, separate from the
    ''' customer number text, so the two labels can carry different wording.
    ''' </summary>
    <Category("Report_SearchFilter_Customer_AdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kunde-Zusatzinfo - Debitornummer' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_SearchFilter_Customer_AdditionalInfo_DebitorNumber() As Text
        Get
            Return Me._txt_Report_SearchFilter_Customer_AdditionalInfo_DebitorNumber
        End Get
        Set(value As Text)
            If value IsNot Nothing Then Me._txt_Report_SearchFilter_Customer_AdditionalInfo_DebitorNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute Category above still resolves to CategoryAttribute, because attribute names
    ''' name types. The property called Category is a separate member that holds the caption text
    ''' for the category filter field.
    ''' </summary>
    <Category("Report_SearchFilter_Customer_AdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kunde-Zusatzinfo - Kategorie' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_SearchFilter_Customer_AdditionalInfo_Category() As Text
        Get
            Return Me._txt_Report_SearchFilter_Customer_AdditionalInfo_Category
        End Get
        Set(value As Text)
            If value IsNot Nothing Then Me._txt_Report_SearchFilter_Customer_AdditionalInfo_Category = value
        End Set
    End Property

    ''' <summary>
    ''' Caption text for the contact-info filter field, kept in the same group and under the same
    ''' Nothing rule as its neighbours.
    ''' </summary>
    <Category("Report_SearchFilter_Customer_AdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kunde-Zusatzinfo - Kontakt-Info' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_SearchFilter_Customer_AdditionalInfo_ContactInfo() As Text
        Get
            Return Me._txt_Report_SearchFilter_Customer_AdditionalInfo_ContactInfo
        End Get
        Set(value As Text)
            If value IsNot Nothing Then Me._txt_Report_SearchFilter_Customer_AdditionalInfo_ContactInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Caption text for the first other-info filter field. These Text-typed OtherInfo properties
    ''' and the String OtherInfo labels in the ReportSearch_CustomerAdditionalInfo group use
    ''' different fields, so editing one set leaves the other unchanged.
    ''' </summary>
    <Category("Report_SearchFilter_Customer_AdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kunde-Zusatzinfo - Sonstige Info 1' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_SearchFilter_Customer_AdditionalInfo_OtherInfo1() As Text
        Get
            Return Me._txt_Report_SearchFilter_Customer_AdditionalInfo_OtherInfo1
        End Get
        Set(value As Text)
            If value IsNot Nothing Then Me._txt_Report_SearchFilter_Customer_AdditionalInfo_OtherInfo1 = value
        End Set
    End Property

    <Category("Report_SearchFilter_Customer_AdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kunde-Zusatzinfo - Sonstige Info 2' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_SearchFilter_Customer_AdditionalInfo_OtherInfo2() As Text
        Get
            Return Me._txt_Report_SearchFilter_Customer_AdditionalInfo_OtherInfo2
        End Get
        Set(value As Text)
            If value IsNot Nothing Then Me._txt_Report_SearchFilter_Customer_AdditionalInfo_OtherInfo2 = value
        End Set
    End Property

    ''' <summary>
    ''' Third other-info Text. Like the first two, it keeps the last non-Nothing object assigned to
    ''' it.
    ''' </summary>
    <Category("Report_SearchFilter_Customer_AdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kunde-Zusatzinfo - Sonstige Info 3' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_SearchFilter_Customer_AdditionalInfo_OtherInfo3() As Text
        Get
            Return Me._txt_Report_SearchFilter_Customer_AdditionalInfo_OtherInfo3
        End Get
        Set(value As Text)
            If value IsNot Nothing Then Me._txt_Report_SearchFilter_Customer_AdditionalInfo_OtherInfo3 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption text for the lock-info filter field. Its String counterparts, the lock-info caption
    ''' and tooltip, sit in the other customer group under the shorter category name.
    ''' </summary>
    <Category("Report_SearchFilter_Customer_AdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Kunde-Zusatzinfo - Sperr-Info' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_SearchFilter_Customer_AdditionalInfo_LockInfo() As Text
        Get
            Return Me._txt_Report_SearchFilter_Customer_AdditionalInfo_LockInfo
        End Get
        Set(value As Text)
            ' A stored Text can be swapped for another object here but not removed, so the
            ' lock-info field is never set back to Nothing through this property.
            If value IsNot Nothing Then Me._txt_Report_SearchFilter_Customer_AdditionalInfo_LockInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The caption and tooltip for the "customer since" check boxes are set independently of each
    ''' other. Changing one leaves the other as it was.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo"), _
    Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Kunde seit' an.")> _
    Public Overridable Property CheckBox_Report_SearchFilterQueryCustomerAdditionalInfo_CustomerSince_1Normal() As String
        Get
            ' The check box caption is read straight from the field. An empty string here comes
            ' back empty, with no fallback to the tooltip text or to any other property.
            Return Me.CheckBox_Report_SearchFilterQueryCustomerAdditionalInfo_CustomerSince_1Normal_Private
        End Get
        Set(value As String)
            Me.CheckBox_Report_SearchFilterQueryCustomerAdditionalInfo_CustomerSince_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This tooltip is in ReportSearch_CustomerAdditionalInfo, while the CustomerSinceFrom and
    ''' CustomerSinceTo texts are in Report_SearchFilter_Customer_AdditionalInfo. The grid therefore
    ''' lists the check box texts and the date captions in different groups.
    ''' </summary>
    <Category("ReportSearch_CustomerAdditionalInfo"), _
    Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Kunde seit' an.")> _
    Public Overridable Property CheckBox_Report_SearchFilterQueryCustomerAdditionalInfo_CustomerSince_3ToolTipNormal() As String
        Get
            Return Me.CheckBox_Report_SearchFilterQueryCustomerAdditionalInfo_CustomerSince_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Even if the tooltip is given the same text as the caption, the two still live in
            ' separate fields, and a later change to one does not carry over to the other.
            Me.CheckBox_Report_SearchFilterQueryCustomerAdditionalInfo_CustomerSince_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline captions and their tooltips are separate properties with separate fields. A caption
    ''' can therefore be changed or left empty without affecting its tooltip.
    ''' </summary>
    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Beleg-Listen' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentReport_1Normal() As String
        Get
            ' Headline caption for document lists ('Beleg-Listen'). Most headline captions and
            ' tooltips from here on share the "LabelHeadline" category; the ones with other
            ' categories are noted where they occur.
            Return Me.LabelHeadline_ReportDocumentReport_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentReport_1Normal_Private = value
        End Set
    End Property

    <Category("LabelHeadline"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Beleg-Liste' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentReport_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentReport_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentReport_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline caption for created document lists ('Angelegte Beleg-Listen'). The Register part of
    ''' the name is the only difference from LabelHeadline_ReportDocumentReport_1Normal, and each
    ''' has its own field, so the two headlines can read differently.
    ''' </summary>
    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Beleg-Listen' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentReportRegister_1Normal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentReportRegister_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentReportRegister_1Normal_Private = value
        End Set
    End Property

    <Category("LabelHeadline"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Beleg-Listen' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentReportRegister_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentReportRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Setting the register tooltip leaves the ReportDocumentReport tooltip untouched, even
            ' though the two names differ only by the Register part.
            Me.LabelHeadline_ReportDocumentReportRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline caption for document position lists ('Belegposition-Listen'). The DocumentPosition
    ''' names repeat a four-way layout (Report, ReportRegister, ReportBooking,
    ''' ReportBookingRegister), each with one caption and one tooltip property.
    ''' </summary>
    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Belegposition-Listen' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentPositionReport_1Normal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentPositionReport_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentPositionReport_1Normal_Private = value
        End Set
    End Property

    <Category("LabelHeadline"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Belegposition-Liste' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentPositionReport_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentPositionReport_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentPositionReport_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Register variant of the position list headline. Its text is stored apart from the plain
    ''' position list caption.
    ''' </summary>
    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Belegposition-Listen' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentPositionReportRegister_1Normal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentPositionReportRegister_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentPositionReportRegister_1Normal_Private = value
        End Set
    End Property

    <Category("LabelHeadline"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Belegposition-Listen' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentPositionReportRegister_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentPositionReportRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentPositionReportRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline caption for order document position lists ('Bestellbelegposition-Listen'), the
    ''' Booking variant. Its text is held apart from the non-booking position list headline, so the
    ''' two can be worded differently.
    ''' </summary>
    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Bestellbelegposition-Listen' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentPositionReportBooking_1Normal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentPositionReportBooking_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentPositionReportBooking_1Normal_Private = value
        End Set
    End Property

    <Category("LabelHeadline"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Bestellbelegposition-Liste' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentPositionReportBooking_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentPositionReportBooking_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentPositionReportBooking_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Register variant of the booking position list headline ('Angelegte
    ''' Bestellbelegposition-Listen'). Like its neighbours, it stays in the LabelHeadline group
    ''' together with its tooltip.
    ''' </summary>
    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Bestellbelegposition-Listen' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentPositionReportBookingRegister_1Normal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentPositionReportBookingRegister_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentPositionReportBookingRegister_1Normal_Private = value
        End Set
    End Property

    <Category("LabelHeadline"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Bestellbelegposition-Listen' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentPositionReportBookingRegister_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentPositionReportBookingRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentPositionReportBookingRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline caption for created commission lists ('Angelegte Provisionslisten'). Caption and
    ''' tooltip both sit in LabelHeadline.
    ''' </summary>
    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Provisionslisten' an.")> _
    Public Overridable Property LabelHeadline_ReportProvisionReportRegister_1Normal() As String
        Get
            Return Me.LabelHeadline_ReportProvisionReportRegister_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportProvisionReportRegister_1Normal_Private = value
        End Set
    End Property

    <Category("LabelHeadline"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Provisionslisten' an.")> _
    Public Overridable Property LabelHeadline_ReportProvisionReportRegister_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportProvisionReportRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportProvisionReportRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline caption for created incoming-payment lists ('Angelegte Zahlungseingangs-Listen').
    ''' It stays in LabelHeadline, while the incoming-payments selection headline further down is in
    ''' Report_SearchFilter_Document.
    ''' </summary>
    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Zahlungseingangs-Listen' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentIncomingPaymentsReportRegister_1Normal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentIncomingPaymentsReportRegister_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentIncomingPaymentsReportRegister_1Normal_Private = value
        End Set
    End Property

    <Category("LabelHeadline"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Zahlungseingangs-Listen' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentIncomingPaymentsReportRegister_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentIncomingPaymentsReportRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentIncomingPaymentsReportRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline caption for documents ('Belege'). The list, register and booking headlines each
    ''' hold their own text, and none of the accessors here reads this value.
    ''' </summary>
    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Belege' an.")> _
    Public Overridable Property LabelHeadline_ReportDocument_1Normal() As String
        Get
            Return Me.LabelHeadline_ReportDocument_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocument_1Normal_Private = value
        End Set
    End Property

    <Category("LabelHeadline"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Belege' an.")> _
    Public Overridable Property LabelHeadline_ReportDocument_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportDocument_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocument_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the created-documents headline ('Angelegte Belege'). A derived class that
    ''' overrides this property leaves the tooltip property as it is, since each property is
    ''' overridden on its own.
    ''' </summary>
    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Belege' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentRegister_1Normal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentRegister_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This tooltip is in category "Report_SearchFilter_Document", while its caption
    ''' LabelHeadline_ReportDocumentRegister_1Normal is in "LabelHeadline". The grid therefore shows
    ''' the caption and its tooltip in different groups, and moving either one means changing this
    ''' string.
    ''' </summary>
    <Category("Report_SearchFilter_Document"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Belege' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentRegister_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Moving this tooltip to another grid group changes only the Category text. The field
            ' and this setter stay as they are.
            Me.LabelHeadline_ReportDocumentRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The document selection headline pair is in "Report_SearchFilter_Document". The booking
    ''' variant below uses "Report_SearchFilter_DocumentBooking", so the two selection headlines are
    ''' edited in separate groups.
    ''' </summary>
    <Category("Report_SearchFilter_Document"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Beleg-Auswahl' an.")> _
    Public Overridable Property LabelHeadline_ReportSearchDocument_1Normal() As String
        Get
            ' The getter and setter below behave like every other String headline; only the
            ' Category string sets this pair apart in the grid.
            Return Me.LabelHeadline_ReportSearchDocument_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportSearchDocument_1Normal_Private = value
        End Set
    End Property

    <Category("Report_SearchFilter_Document"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Beleg-Auswahl' an.")> _
    Public Overridable Property LabelHeadline_ReportSearchDocument_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportSearchDocument_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportSearchDocument_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline caption for order documents ('Bestellbelege'). Both this caption and its tooltip
    ''' sit in LabelHeadline, unlike the register pair that follows.
    ''' </summary>
    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Bestellbelege' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentBooking_1Normal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentBooking_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentBooking_1Normal_Private = value
        End Set
    End Property

    <Category("LabelHeadline"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Bestellbelege' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentBooking_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentBooking_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentBooking_3ToolTipNormal_Private = value
        End Set
    End Property

    <Category("LabelHeadline"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Bestellbelege' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentBookingRegister_1Normal() As String
        Get
            ' Returns the created order documents caption from its own field, whatever group its
            ' tooltip is shown in.
            Return Me.LabelHeadline_ReportDocumentBookingRegister_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentBookingRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This tooltip is in category "Report_SearchFilter_DocumentBooking", while its caption
    ''' LabelHeadline_ReportDocumentBookingRegister_1Normal is in "LabelHeadline". The two appear in
    ''' different grid groups.
    ''' </summary>
    <Category("Report_SearchFilter_DocumentBooking"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Bestellbelege' an.")> _
    Public Overridable Property LabelHeadline_ReportDocumentBookingRegister_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportDocumentBookingRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportDocumentBookingRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This help text uses the same 'Beleg-Auswahl' wording as
    ''' LabelHeadline_ReportSearchDocument_1Normal. In the grid, only the category group and the
    ''' property name tell the two captions apart.
    ''' </summary>
    <Category("Report_SearchFilter_DocumentBooking"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Beleg-Auswahl' an.")> _
    Public Overridable Property LabelHeadline_ReportSearchDocumentBooking_1Normal() As String
        Get
            Return Me.LabelHeadline_ReportSearchDocumentBooking_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportSearchDocumentBooking_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the booking selection headline. It sits in the same group as its caption, so the
    ''' pair is edited together.
    ''' </summary>
    <Category("Report_SearchFilter_DocumentBooking"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Beleg-Auswahl' an.")> _
    Public Overridable Property LabelHeadline_ReportSearchDocumentBooking_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportSearchDocumentBooking_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportSearchDocumentBooking_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The incoming-payments selection headline is grouped under "Report_SearchFilter_Document", in
    ''' the same group as the document selection headline.
    ''' </summary>
    <Category("Report_SearchFilter_Document"), _
    Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Zahlungseingang-Auswahl' an.")> _
    Public Overridable Property LabelHeadline_ReportSearchDocumentIncomingPayments_1Normal() As String
        Get
            ' Caption for the incoming-payments selection headline ('Zahlungseingang-Auswahl'). It
            ' holds its own text, separate from the document selection headline in the same group.
            Return Me.LabelHeadline_ReportSearchDocumentIncomingPayments_1Normal_Private
        End Get
        Set(value As String)
            Me.LabelHeadline_ReportSearchDocumentIncomingPayments_1Normal_Private = value
        End Set
    End Property

    <Category("Report_SearchFilter_Document"), _
    Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Beleg-Auswahl' an.")> _
    Public Overridable Property LabelHeadline_ReportSearchDocumentIncomingPayments_3ToolTipNormal() As String
        Get
            Return Me.LabelHeadline_ReportSearchDocumentIncomingPayments_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stored as given, like every String property here. No trimming or case change is
            ' applied before the text reaches the field.
            Me.LabelHeadline_ReportSearchDocumentIncomingPayments_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' These three account movement labels are in category "Agent", so the property grid lists them
    ''' in that group, apart from the report search groups. DesignerSerializationVisibility.Content
    ''' makes the designer serialize the contents of each Text object instead of the reference.
    ''' </summary>
    <Category("Agent"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Kontobewegung - Überschrift' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_ReportSearch_AccountMovement_Headline() As Text
        Get
            ' The stored reference is returned unchanged. Edits made through the returned object,
            ' such as those the designer makes under Content serialization, land in the object
            ' held here.
            Return Me._lbl_ReportSearch_AccountMovement_Headline
        End Get
        Set(value As Text)
            ' There is no Nothing check here, unlike the txt_ properties. Assigning Nothing stores
            ' it, and later reads of this property return Nothing, so code that reads members of
            ' the returned Text has to allow for that.
            Me._lbl_ReportSearch_AccountMovement_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Label text for the movement date ('Bewegungsdatum zwischen', movement date between). One
    ''' Text carries the whole caption, whereas the customer-since range uses separate From and To
    ''' Text properties.
    ''' </summary>
    <Category("Agent"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Kontobewegung - Bewegungsdatum zwischen' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_ReportSearch_AccountMovement_Date() As Text
        Get
            Return Me._lbl_ReportSearch_AccountMovement_Date
        End Get
        Set(value As Text)
            ' Nothing is stored as given, the same as for the headline label above.
            Me._lbl_ReportSearch_AccountMovement_Date = value
        End Set
    End Property

    ''' <summary>
    ''' Label text for the movement comment ('Kommentar der Kontobewegung'). Like the date and
    ''' headline labels, it is in the Agent group, not in any of the report search groups.
    ''' </summary>
    <Category("Agent"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Report - Filter - Kontobewegung - Kommentar der Kontobewegung' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_ReportSearch_AccountMovement_Comment() As Text
        Get
            ' Returns the same object on each read until the setter stores a different reference
            ' or Nothing.
            Return Me._lbl_ReportSearch_AccountMovement_Comment
        End Get
        Set(value As Text)
            ' Nothing is stored as given, the same as for the other account movement labels.
            Me._lbl_ReportSearch_AccountMovement_Comment = value
        End Set
    End Property

End Class
