#Region "Imports"

Imports System
Imports System.ComponentModel

#End Region

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Placeholder-Text"

    ''' <summary>
    ''' Every string property in this region passes straight through to a field of the same name
    ''' ending in _Private. The getter returns that field. The setter stores the value unchanged,
    ''' with no trimming, validation or change notification, so Nothing or an empty string is kept
    ''' and handed back exactly as given. None of these members has an Implements clause, so none of
    ''' them implements a member of iLanguage_KanBan. Because they are Overridable, a derived class
    ''' can replace the getter or setter, and callers then get the derived result rather than the
    ''' field. Category groups all of them under TextBoxPlaceHolder in a PropertyGrid, and the
    ''' Description text is the help the grid shows for the selected entry. These are public
    ''' read/write properties with default designer serialization, so values set in the designer are
    ''' written out under these exact names. Renaming a property breaks any code the designer has
    ''' already generated for it.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentNote_3ToolTipNormal As String
        Get
            ' The getter has no side effects. Repeated reads, such as a PropertyGrid reading the
            ' value again, return the same string until the next assignment replaces it.
            Return Text_TextBoxPlaceHolder_DocumentNote_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' In this region this tooltip has no _1Normal partner, so it is the one placeholder
            ' entry here that is set on its own rather than as a caption and tooltip pair.
            Text_TextBoxPlaceHolder_DocumentNote_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Each field here comes as a pair. The _1Normal member holds what its Description calls the
    ''' help caption, and the _3ToolTipNormal member holds the tooltip text. The two are stored in
    ''' separate fields, so assigning one never changes the other, and both have to be set for a box
    ''' to get a caption and a tooltip.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg-Projekt' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentProject_1Normal As String
        Get
            ' Code inside LanguageOptions that needs this caption should read the property rather
            ' than the _Private field. Only the property call reaches a derived override of this
            ' getter; the field read skips it.
            Return Text_TextBoxPlaceHolder_DocumentProject_1Normal_Private
        End Get
        Set(value As String)
            ' Strings are immutable in .NET, so once stored here the caption cannot be altered
            ' through the caller's variable. Assigning a new string to that variable later leaves
            ' this property unchanged.
            Text_TextBoxPlaceHolder_DocumentProject_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' PropertyGrid groups entries by the exact category string. Every attribute in this region has
    ''' to spell TextBoxPlaceHolder identically, or the entry shows up under a heading of its own.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Projekt' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentProject_3ToolTipNormal As String
        Get
            ' Unset and blank stay distinct here: Nothing comes back as Nothing and an empty
            ' string comes back as an empty string. String.IsNullOrEmpty still returns True for
            ' both.
            Return Text_TextBoxPlaceHolder_DocumentProject_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' A derived setter that overrides this one without calling MyBase leaves the _Private
            ' field untouched. The base getter would then keep returning the earlier tooltip.
            Text_TextBoxPlaceHolder_DocumentProject_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' In Visual Basic, comparing this property with "" using = gives True both after assigning ""
    ''' and after assigning Nothing, because VB string comparison treats Nothing as empty. Use Is
    ''' Nothing when the two cases must be told apart.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg-Zahlungs-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentPaymentPractice_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentPaymentPractice_1Normal_Private
        End Get
        Set(value As String)
            ' No lock guards the field. A reference assignment is atomic in .NET, so a concurrent
            ' reader sees either the old string or the new one and never a mix. Nothing orders a
            ' read on one thread against a write on another.
            Text_TextBoxPlaceHolder_DocumentPaymentPractice_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The last assignment wins. Setting the tooltip to "A" and then "B" leaves "B" in the field,
    ''' and nothing records the earlier "A".
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Zahlungs-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentPaymentPractice_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentPaymentPractice_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentPaymentPractice_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' For a value entered in the designer, the serializer writes a plain assignment to this
    ''' property name. When that generated code runs, the value arrives through this same setter.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg-Liefer-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentDeliveryCondition_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentDeliveryCondition_1Normal_Private
        End Get
        Set(value As String)
            ' The caption is stored as given. Leading or trailing spaces, such as "  Lieferung ",
            ' come back with both spaces intact, so any trimming is up to the caller.
            Text_TextBoxPlaceHolder_DocumentDeliveryCondition_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The class raises nothing when this changes. A control that already copied the old tooltip
    ''' keeps showing it until the code that filled it reads the property again.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Liefer-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentDeliveryCondition_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentDeliveryCondition_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentDeliveryCondition_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description names 'Beleg-Versand-Art', while the DeliveryCondition pair above names
    ''' 'Beleg-Liefer-Art'. They use separate fields, so setting one never fills the other.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg-Versand-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentDispatch_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentDispatch_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentDispatch_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Versand-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentDispatch_3ToolTipNormal As String
        Get
            ' The getter reads only its own _Private field. No fallback to the caption partner
            ' exists, so an unset tooltip stays unset even when the _1Normal caption holds text.
            Return Text_TextBoxPlaceHolder_DocumentDispatch_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentDispatch_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The count and the sum of incoming payments are separate pairs with separate fields. Setting
    ''' the captions for one leaves the other unchanged.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Zahlungseingang-Anzahl' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentIncomingPaymentsCount_1Normal As String
        Get
            ' The value is a label for the box, not a count. This getter reads no payment data and
            ' applies no number formatting; it returns the stored text unchanged.
            Return Text_TextBoxPlaceHolder_DocumentIncomingPaymentsCount_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentIncomingPaymentsCount_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The count tooltip and the sum tooltip below are independent, so a reused label has to be
    ''' assigned to each property separately.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Zahlungseingang-Anzahl' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentIncomingPaymentsCount_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentIncomingPaymentsCount_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentIncomingPaymentsCount_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The sum caption, like the count caption, is plain text. This property does not validate a
    ''' currency sign or format that the caption may mention.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Zahlungseingang-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentIncomingPaymentsSum_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentIncomingPaymentsSum_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentIncomingPaymentsSum_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Zahlungseingang-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentIncomingPaymentsSum_3ToolTipNormal As String
        Get
            ' Reflection lookups must use the exact name, including the "_3ToolTipNormal" suffix.
            ' Type.GetProperty returns Nothing for a misspelled name rather than throwing, so a
            ' typo shows up later as a null reference.
            Return Text_TextBoxPlaceHolder_DocumentIncomingPaymentsSum_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentIncomingPaymentsSum_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' DocumentSumAgencyProvision and DocumentSumAgentProvision differ only by "Agency" against
    ''' "Agent" and use different fields. A mix-up between them still compiles but sets the other
    ''' box's text.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Agentur-Provision' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAgencyProvision_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumAgencyProvision_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAgencyProvision_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The agency tooltip is a single property with no numbered variants, unlike the three agent
    ''' commission pairs that follow.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Agentur-Provision' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAgencyProvision_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumAgencyProvision_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAgencyProvision_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The agent commission comes in three pairs. The first uses the name without a digit, and the
    ''' second and third are Agent2 and Agent3. Code that builds these property names from an index
    ''' therefore has to treat the first one separately.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Vertreter-Provision 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAgentProvision_1Normal As String
        Get
            ' Worked example for index-built names: for index 2,
            ' "Text_TextBoxPlaceHolder_DocumentSumAgent" & 2 & "Provision_1Normal" matches the
            ' Agent2 property. Index 1 would build "Agent1Provision", which no property here
            ' carries; this unnumbered name is the one to use instead.
            Return Text_TextBoxPlaceHolder_DocumentSumAgentProvision_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAgentProvision_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for agent 1. Its name, like its caption partner's, has no digit, so a
    ''' lookup keyed on "Agent1" finds neither member of this pair.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Vertreter-Provision 1' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAgentProvision_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumAgentProvision_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAgentProvision_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Agent2 caption uses its own field. Setting agent 1's caption does not copy anything
    ''' here, so each of the three agent boxes needs its own value.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Vertreter-Provision 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAgent2Provision_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumAgent2Provision_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAgent2Provision_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Vertreter-Provision 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAgent2Provision_3ToolTipNormal As String
        Get
            ' The Agent2 tooltip getter returns only its own stored string and never falls back to
            ' agent 1's tooltip.
            Return Text_TextBoxPlaceHolder_DocumentSumAgent2Provision_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAgent2Provision_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' With Agent3 the numbered commission pairs end. An index loop from 1 to 3 covers this pair,
    ''' and no Agent4 property exists in this region.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Vertreter-Provision 3' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAgent3Provision_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumAgent3Provision_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAgent3Provision_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Vertreter-Provision 3' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAgent3Provision_3ToolTipNormal As String
        Get
            ' As with the other pairs, reading this tooltip before it has ever been assigned
            ' returns whatever the _Private field held from construction.
            Return Text_TextBoxPlaceHolder_DocumentSumAgent3Provision_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAgent3Provision_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The date caption is stored as a String. This property neither parses nor formats dates, so
    ''' any date pattern the caption shows is just text.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Beleg-Datum Kunde' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentCustomerDate_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentCustomerDate_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentCustomerDate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip descriptions for the customer date, number and mark, the print date and the
    ''' distributor drop the 'Beleg - ' prefix that their help-caption partners carry. Only the
    ''' designer help text differs; storage and behaviour match the other pairs.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Datum Kunde' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentCustomerDate_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentCustomerDate_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The tooltip's Description lacks the "Beleg - " prefix of its caption partner.
            ' Storage works the same: this setter writes only its own field.
            Text_TextBoxPlaceHolder_DocumentCustomerDate_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Customer number, customer mark and customer date are three separate pairs. Each takes its
    ''' own assignments even when the captions share a word such as "Kunde".
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Beleg-Nummer Kunde' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentCustomerNumber_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentCustomerNumber_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentCustomerNumber_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Nummer Kunde' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentCustomerNumber_3ToolTipNormal As String
        Get
            ' Whatever text the tooltip holds is returned verbatim. Nothing here checks it against
            ' the customer number it describes.
            Return Text_TextBoxPlaceHolder_DocumentCustomerNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentCustomerNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The customer mark caption is independent of the customer number caption above, so a change
    ''' to one does not carry over.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Beleg-Zeichen Kunde' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentCustomerMark_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentCustomerMark_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentCustomerMark_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Zeichen Kunde' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentCustomerMark_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentCustomerMark_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentCustomerMark_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The print date caption is plain text, like the customer date caption. Its Description calls
    ''' it "Druckdatum" and it has no link to the customer date fields.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Druckdatum' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentInPrintDate_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentInPrintDate_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentInPrintDate_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Druckdatum' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentInPrintDate_3ToolTipNormal As String
        Get
            ' This getter reads only the print date tooltip field. The customer date tooltip, a
            ' different member, is not consulted.
            Return Text_TextBoxPlaceHolder_DocumentInPrintDate_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentInPrintDate_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description calls this box "Lieferant". The property returns only the stored caption
    ''' string and looks up no distributor data.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Lieferant' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentDistributor_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentDistributor_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentDistributor_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg-Lieferant' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentDistributor_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentDistributor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentDistributor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The reminder date pair keeps the "Beleg - " prefix in both Descriptions, unlike the customer
    ''' date and print date tooltips above. Storage is the same pass-through.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Datum der Wiedervorlage' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentReminderDate_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentReminderDate_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentReminderDate_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Datum der Wiedervorlage' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentReminderDate_3ToolTipNormal As String
        Get
            ' The reminder date tooltip is separate from the reminder time tooltip below. Each
            ' returns only its own field.
            Return Text_TextBoxPlaceHolder_DocumentReminderDate_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentReminderDate_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the string pairs around it, this is an auto-property that holds a Text object rather
    ''' than a string. Content serialization makes the Windows Forms designer write out the members
    ''' of that object instead of assigning a new instance to the property. The designer can only do
    ''' that while the property refers to an object, and this declaration has no initializer, so it
    ''' starts as Nothing.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Objekt' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxPlaceHolder_DocumentReminderTitle As Text

    ''' <summary>
    ''' The reminder time and administrator pairs come after the Text-typed reminder title but keep
    ''' the plain string pass-through used everywhere else. Only DocumentReminderTitle takes the
    ''' Text type in this region.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Uhrzeit der Wiedervorlage' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentReminderTime_1Normal As String
        Get
            ' The reminder time caption is a String, while the reminder title above holds a Text
            ' object. Code that walks the reminder members has to handle both types.
            Return Text_TextBoxPlaceHolder_DocumentReminderTime_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentReminderTime_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' In the designer this tooltip is serialized as a plain string assignment. The
    ''' member-by-member content serialization applies only to the Text-typed title.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Uhrzeit der Wiedervorlage' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentReminderTime_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentReminderTime_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentReminderTime_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This caption belongs to the reminder group with date, time and title. It shares no storage
    ''' with them, so each reminder caption is set on its own.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Sachbearbeiter der Wiedervorlage' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentReminderAdministrator_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentReminderAdministrator_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentReminderAdministrator_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Sachbearbeiter der Wiedervorlage' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentReminderAdministrator_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentReminderAdministrator_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Assigning Nothing here stores Nothing; the setter supplies no default. A caller that
            ' wants a visible tooltip has to pass real text.
            Text_TextBoxPlaceHolder_DocumentReminderAdministrator_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The position-count caption and the article-count caption below are different properties.
    ''' Setting "Positionen" here leaves the article caption unchanged.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Anzahl der Positionen' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumCountPosition_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumCountPosition_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumCountPosition_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Anzahl der Positionen' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumCountPosition_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumCountPosition_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumCountPosition_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The article-count caption is independent of the position count. With, say, 3 positions
    ''' holding 10 articles in total, the two boxes would carry different labels, and each is set
    ''' here separately.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Anzahl der Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumCountArticle_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumCountArticle_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumCountArticle_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Anzahl der Artikel' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumCountArticle_3ToolTipNormal As String
        Get
            ' The article-count tooltip getter reads its own field only and never falls back to
            ' the position-count tooltip.
            Return Text_TextBoxPlaceHolder_DocumentSumCountArticle_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumCountArticle_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The weight caption is text only. No unit is added or checked, so a caption such as "kg" must
    ''' be part of the assigned string.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Gesamt-Gewicht' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumWeight_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumWeight_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumWeight_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Gesamt-Gewicht' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumWeight_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumWeight_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumWeight_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The volume caption works like the weight caption: any unit appears only if it is written
    ''' into the assigned string.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Gesamt-Volumen' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumVolume_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumVolume_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumVolume_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Gesamt-Volumen' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumVolume_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumVolume_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumVolume_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' DocumentSum, DocumentSumNet and DocumentSumAllowance are separate pairs. Setting the
    ''' document-sum caption leaves the net-sum and discount captions as they were.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Beleg-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSum_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSum_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSum_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Beleg-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSum_3ToolTipNormal As String
        Get
            ' The document-sum tooltip returns its stored text exactly. This getter involves no
            ' calculation of any sum.
            Return Text_TextBoxPlaceHolder_DocumentSum_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSum_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first discount total, whose name carries no digit. The second is
    ''' DocumentSumAllowance2, further down.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rabatt-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAllowance_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumAllowance_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAllowance_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Rabatt-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAllowance_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumAllowance_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAllowance_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This follows the same naming as the agent commissions. The second discount total carries the
    ''' digit 2, while the first, DocumentSumAllowance, has none.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rabatt-Summe 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAllowance2_1Normal As String
        Get
            ' Worked example: for discount index 1 the name is
            ' Text_TextBoxPlaceHolder_DocumentSumAllowance_1Normal, and for index 2 it is
            ' Text_TextBoxPlaceHolder_DocumentSumAllowance2_1Normal. Appending the digit only when
            ' the index is above 1 produces both names.
            Return Text_TextBoxPlaceHolder_DocumentSumAllowance2_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAllowance2_1Normal_Private = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Rabatt-Summe 2' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumAllowance2_3ToolTipNormal As String
        Get
            ' The second discount tooltip has its own field. Assigning the first discount's
            ' tooltip does not fill this one.
            Return Text_TextBoxPlaceHolder_DocumentSumAllowance2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumAllowance2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The net-sum caption is the last pair in this region. Like every string member here, it
    ''' stores its value unchanged and raises no event.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Beleg - Netto-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumNet_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumNet_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_DocumentSumNet_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The net-sum tooltip's Description carries the "Beleg - " prefix, matching its caption
    ''' partner.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Beleg - Netto-Summe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_DocumentSumNet_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_DocumentSumNet_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The setter stores the value and returns. A derived class that needs to react to the
            ' change has to override this setter and call MyBase to keep the field in step.
            Text_TextBoxPlaceHolder_DocumentSumNet_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

End Class
