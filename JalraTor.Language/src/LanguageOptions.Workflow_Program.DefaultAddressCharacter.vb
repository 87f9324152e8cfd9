' Holds the caption texts for a workflow settings area, with one private backing field and one
' Overridable property per caption and no logic beyond storing and returning values. The first
' block of properties is typed Text and covers phone-server error announcements and radio buttons
' for order proposals, gross input and discountability. The second block is typed String and pairs
' a radio-button label with its tooltip, for each combination of address owner and address kind
' plus one agency-commission option. The properties share no state, so they can be set and read in
' any order. System.ComponentModel attributes only tell a property browser or designer how to
' describe, group and serialize each caption.
Partial Public Class LanguageOptions : Implements iLanguage_KanBan



#Region "Workflow"

    ''' <summary>
    ''' Backing field for the caption used when a dialled number is not assigned. It stays at the
    ''' default value of Text until the setter runs. The trailing 'TextString remark only labels the
    ''' intended control kind and has no effect on the code.
    ''' </summary>
    Private _txt_Workflow_Program_PhoneServer_VoIP_ErrorInformation_NotAvailable As Text 'TextString

    ''' <summary>
    ''' Description supplies the German help text that a property browser shows for this entry.
    ''' Content visibility makes a designer serialize the members of the assigned Text object
    ''' instead of replacing the reference, so the Text instance itself should not be swapped out
    ''' behind the designer's back. Category "Workflow" places this entry and the next one in a
    ''' different group from the later properties, which use "Workflow_Program".
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Phone-Server - VoIP - Fehler-Ansage - Telefonnummer nicht vergeben' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Category("Workflow")>
    Public Overridable Property txt_Workflow_Program_PhoneServer_VoIP_ErrorInformation_NotAvailable As Text
        Get
            ' Returns the stored field directly with no fallback or lazy creation, so a caller
            ' that reads before anything was assigned gets the default Text value and must handle
            ' that case itself.
            Return _txt_Workflow_Program_PhoneServer_VoIP_ErrorInformation_NotAvailable
        End Get
        Set(ByVal value As Text)
            ' Stores the incoming value unchanged. No Nothing check, no comparison with the old
            ' value and no change notification happen here, so any listener that needs updates has
            ' to re-read the property.
            _txt_Workflow_Program_PhoneServer_VoIP_ErrorInformation_NotAvailable = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the caption used when a dialled number is incomplete. It forms a pair with
    ''' the not-assigned caption above, but nothing in this class links the two or requires both to
    ''' be filled.
    ''' </summary>
    Private _txt_Workflow_Program_PhoneServer_VoIP_ErrorInformation_NotComplete As Text 'TextString

    ''' <summary>
    ''' Uses the same "Workflow" category and Content serialization as the previous property, so
    ''' both error-announcement captions appear together in a property browser and are serialized
    ''' the same way.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Phone-Server - VoIP - Fehler-Ansage - Telefonnummer unvollständig' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Category("Workflow")>
    Public Overridable Property txt_Workflow_Program_PhoneServer_VoIP_ErrorInformation_NotComplete As Text
        Get
            ' Plain read of the field. An unset caption comes back as the Text default, exactly as
            ' for the not-assigned caption.
            Return _txt_Workflow_Program_PhoneServer_VoIP_ErrorInformation_NotComplete
        End Get
        Set(ByVal value As Text)
            ' Overwrites the previous caption with no validation, so an empty or Nothing value is
            ' stored as given.
            _txt_Workflow_Program_PhoneServer_VoIP_ErrorInformation_NotComplete = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the first of two order-proposal radio buttons, the one that builds proposals
    ''' from the preferred order quantity. The 'RadioButton remark names the control kind only. Its
    ''' partner is the Formula caption below, and the class does not enforce that both are set.
    ''' </summary>
    Private _rad_Workflow_Program_DefaultBillingInlay_OrderProposal_FixField As Text 'RadioButton

    ''' <summary>
    ''' From this property on, the category switches to "Workflow_Program", so the order-proposal,
    ''' gross-input and discount captions appear in a separate property-browser group from the two
    ''' "Workflow" captions above.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Faktura-Voreinstellung - Bestell-Vorschlag - Erstellen nach bevorzugte Bestellmenge' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Category("Workflow_Program")>
    Public Overridable Property rad_Workflow_Program_DefaultBillingInlay_OrderProposal_FixField As Text
        Get
            ' Returns the stored Text with no default substitution. A form that binds to it must
            ' cope with an unset caption.
            Return _rad_Workflow_Program_DefaultBillingInlay_OrderProposal_FixField
        End Get
        Set(ByVal value As Text)
            ' Assigning here changes only this caption. The Formula option's caption is stored
            ' separately and is not touched.
            _rad_Workflow_Program_DefaultBillingInlay_OrderProposal_FixField = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the second order-proposal radio button. Its description quotes a stock formula,
    ''' but this class only stores the label: no stock value is read or calculated anywhere in this
    ''' file.
    ''' </summary>
    Private _rad_Workflow_Program_DefaultBillingInlay_OrderProposal_Formula As Text 'RadioButton

    ''' <summary>
    ''' The formula appears only inside the Description text shown to whoever edits the caption.
    ''' Changing the description does not change any calculation, and changing the calculation
    ''' elsewhere would not update this help text.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Faktura-Voreinstellung - Bestell-Vorschlag - Erstellen nach Formel (Max. Bestand - Verfügbarer Bestand - Bestellter Bestand)' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Category("Workflow_Program")>
    Public Overridable Property rad_Workflow_Program_DefaultBillingInlay_OrderProposal_Formula As Text
        Get
            ' Returns the field as stored, so the visible label is exactly what was last assigned,
            ' or the Text default if nothing was assigned.
            Return _rad_Workflow_Program_DefaultBillingInlay_OrderProposal_Formula
        End Get
        Set(ByVal value As Text)
            ' Stores the new caption with no checks. Both order-proposal captions can therefore be
            ' set to the same value, and nothing here prevents that.
            _rad_Workflow_Program_DefaultBillingInlay_OrderProposal_Formula = value
        End Set
    End Property

    ''' <summary>
    ''' First caption of the yes/no pair for allowing gross input. Each half of the pair has its own
    ''' field, so translating one half leaves the other unchanged.
    ''' </summary>
    Private _rad_Workflow_Program_GrossInputAllowed_Yes As Text 'RadioButton

    ''' <summary>
    ''' Same "Workflow_Program" category and Content serialization as the order-proposal captions.
    ''' Only the description text differs, naming the yes option.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Verhalten - Brutto eingabe erlauben - ja' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Category("Workflow_Program")>
    Public Overridable Property rad_Workflow_Program_GrossInputAllowed_Yes As Text
        Get
            ' Plain read of the yes caption. There is no fallback to the no caption or to any
            ' shared default.
            Return _rad_Workflow_Program_GrossInputAllowed_Yes
        End Get
        Set(ByVal value As Text)
            ' Replaces the yes caption. No event is raised, so an already displayed radio button
            ' keeps its old text until the caption is read again.
            _rad_Workflow_Program_GrossInputAllowed_Yes = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the "no" half of the gross-input pair. It starts at the Text default
    ''' independently of the yes field.
    ''' </summary>
    Private _rad_Workflow_Program_GrossInputAllowed_No As Text 'RadioButton

    ''' <summary>
    ''' Identical attribute set to the yes caption apart from the description, so both halves sit
    ''' side by side in the same property-browser group.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Verhalten - Brutto eingabe erlauben - nein' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Category("Workflow_Program")>
    Public Overridable Property rad_Workflow_Program_GrossInputAllowed_No As Text
        Get
            ' Returns the no caption exactly as stored.
            Return _rad_Workflow_Program_GrossInputAllowed_No
        End Get
        Set(ByVal value As Text)
            ' Stores the no caption as given, so an empty or Nothing value is kept rather than
            ' rejected.
            _rad_Workflow_Program_GrossInputAllowed_No = value
        End Set
    End Property

    ''' <summary>
    ''' Yes caption for whether the price surcharge can be discounted. Like the gross-input pair, it
    ''' is a single stored label and carries no setting value of its own.
    ''' </summary>
    Private _rad_Workflow_Program_Discountable_Yes As Text 'RadioButton

    ''' <summary>
    ''' The description names the yes option of the surcharge-discount choice. Category and
    ''' serialization match the other Text captions in "Workflow_Program".
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Verhalten - Teuerungszuschlag rabattfähig - ja' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Category("Workflow_Program")>
    Public Overridable Property rad_Workflow_Program_Discountable_Yes As Text
        Get
            ' Returns the stored yes caption with no transformation.
            Return _rad_Workflow_Program_Discountable_Yes
        End Get
        Set(ByVal value As Text)
            ' Assigns the yes caption. The paired no caption below is unaffected.
            _rad_Workflow_Program_Discountable_Yes = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the no half of the surcharge-discount pair. This is the last Text-typed
    ''' caption in the file, and every member after it is a String.
    ''' </summary>
    Private _rad_Workflow_Program_Discountable_No As Text 'RadioButton

    ''' <summary>
    ''' Same attributes as its yes partner except for the description, so the two are grouped and
    ''' serialized alike.
    ''' </summary>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Verhalten - Teuerungszuschlag rabattfähig - nein' ein."), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Category("Workflow_Program")>
    Public Overridable Property rad_Workflow_Program_Discountable_No As Text
        Get
            ' Plain read that returns the default value until something is assigned.
            Return _rad_Workflow_Program_Discountable_No
        End Get
        Set(ByVal value As Text)
            ' Stores the caption with no validation or notification, consistent with every other
            ' setter in this class.
            _rad_Workflow_Program_Discountable_No = value
        End Set
    End Property

    ''' <summary>
    ''' First of the String-typed captions. As a String field it holds Nothing until assigned, not
    ''' an empty string. The _1Normal suffix marks the label and the matching _3ToolTipNormal field
    ''' holds the tooltip, so each radio button is described by two separate strings.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterVisitor_1Normal As String

    ''' <summary>
    ''' The attributes are listed in the opposite order to the Text properties, which makes no
    ''' difference. There is no DesignerSerializationVisibility attribute, so the default visibility
    ''' applies and the string value itself is serialized. The property also has no explicit access
    ''' modifier, which in Visual Basic means Public.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Lieferanten Besuchsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultDistributorAddressCharacterVisitor_1Normal As String
        Get
            ' Returns the stored string. Callers that concatenate or measure it should expect
            ' Nothing if it was never set.
            Return _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterVisitor_1Normal
        End Get
        Set(ByVal value As String)
            ' Stores the label string unchanged. Trimming, length limits and empty-string handling
            ' are left to the caller.
            _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterVisitor_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip companion of the distributor visitor-address label. It is stored independently, so a
    ''' label can exist without a tooltip and the reverse.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterVisitor_3ToolTipNormal As String

    ''' <summary>
    ''' Same category as the label and no serialization override. Only the description's wording of
    ''' "ToolTip" distinguishes it from the label entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Lieferanten Besuchsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultDistributorAddressCharacterVisitor_3ToolTipNormal As String
        Get
            ' Plain read of the tooltip string. An unset tooltip returns Nothing.
            Return _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterVisitor_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Replaces the tooltip only. The paired label at the _1Normal field keeps its value.
            _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterVisitor_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Distributor shipping-address label. From here on, the same label-and-tooltip pattern repeats
    ''' for the address kinds visitor, shipping, billing and contact person, under the owners
    ''' distributor, agent, association and user.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterShipping_1Normal As String

    ''' <summary>
    ''' The description differs from the visitor entry only in the address kind, which is how the
    ''' entries can be told apart in a property browser, because they all share one category.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Lieferanten Lieferadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultDistributorAddressCharacterShipping_1Normal As String
        Get
            ' Returns the stored shipping label.
            Return _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterShipping_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the shipping label with no checks.
            _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterShipping_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the distributor shipping-address radio button, kept in its own field.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterShipping_3ToolTipNormal As String

    ''' <summary>
    ''' Tooltip entry. It has the same category and default serialization as its label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Lieferanten Lieferadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultDistributorAddressCharacterShipping_3ToolTipNormal As String
        Get
            ' Plain read. Nothing if never set.
            Return _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterShipping_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip string as given.
            _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterShipping_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Distributor billing-address label, the third address kind in the distributor group.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterBilling_1Normal As String

    ''' <summary>
    ''' Description names the billing address. The attributes are otherwise identical to the other
    ''' distributor entries.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Lieferanten Rechnungsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultDistributorAddressCharacterBilling_1Normal As String
        Get
            ' Returns the stored billing label.
            Return _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterBilling_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the billing label. Sibling captions are untouched.
            _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterBilling_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the distributor billing-address radio button.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterBilling_3ToolTipNormal As String

    ''' <summary>
    ''' Same attribute set as the label. Only the description mentions the tooltip.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Lieferanten Rechnungsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultDistributorAddressCharacterBilling_3ToolTipNormal As String
        Get
            ' Plain read of the billing tooltip.
            Return _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterBilling_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the billing tooltip with no validation.
            _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterBilling_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Distributor contact-person label, the last address kind in the distributor group.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterContactPerson_1Normal As String

    ''' <summary>
    ''' The description names the contact-person address. The category is shared with all String
    ''' captions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Lieferanten Ansprechpartner-Adresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultDistributorAddressCharacterContactPerson_1Normal As String
        Get
            ' Returns the stored contact-person label.
            Return _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterContactPerson_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the contact-person label as given.
            _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterContactPerson_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the distributor contact-person radio button, which closes the distributor group.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterContactPerson_3ToolTipNormal As String

    ''' <summary>
    ''' Same attributes as its label. There is no serialization override.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Lieferanten Ansprechpartner-Adresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultDistributorAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            ' Plain read of the contact-person tooltip.
            Return _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterContactPerson_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip unchanged.
            _RadioButton_WorkflowProgramDefaultDistributorAddressCharacterContactPerson_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' The agent group starts here and mirrors the distributor group field for field. Only the
    ''' owner segment in the name and the owner in the description differ, so a rename in one group
    ''' does not carry over to the others.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAgentAddressCharacterVisitor_1Normal As String

    ''' <summary>
    ''' The description names the agent's visitor address. It shares the single "Workflow_Program"
    ''' category with every other String caption.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Vertreters Besuchsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAgentAddressCharacterVisitor_1Normal As String
        Get
            ' Returns the agent visitor label, or Nothing if unset.
            Return _RadioButton_WorkflowProgramDefaultAgentAddressCharacterVisitor_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the agent visitor label.
            _RadioButton_WorkflowProgramDefaultAgentAddressCharacterVisitor_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the agent visitor-address radio button.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAgentAddressCharacterVisitor_3ToolTipNormal As String

    ''' <summary>
    ''' Same attribute pattern as the label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Vertreters Besuchsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAgentAddressCharacterVisitor_3ToolTipNormal As String
        Get
            ' Plain read of the agent visitor tooltip.
            Return _RadioButton_WorkflowProgramDefaultAgentAddressCharacterVisitor_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores it with no checks.
            _RadioButton_WorkflowProgramDefaultAgentAddressCharacterVisitor_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Agent shipping-address label.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAgentAddressCharacterShipping_1Normal As String

    ''' <summary>
    ''' The description names the agent's shipping address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Vertreters Lieferadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAgentAddressCharacterShipping_1Normal As String
        Get
            ' Returns the stored agent shipping label.
            Return _RadioButton_WorkflowProgramDefaultAgentAddressCharacterShipping_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the agent shipping label.
            _RadioButton_WorkflowProgramDefaultAgentAddressCharacterShipping_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the agent shipping-address radio button.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAgentAddressCharacterShipping_3ToolTipNormal As String

    ''' <summary>
    ''' Same attributes as its label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Vertreters Lieferadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAgentAddressCharacterShipping_3ToolTipNormal As String
        Get
            ' Plain read of the agent shipping tooltip.
            Return _RadioButton_WorkflowProgramDefaultAgentAddressCharacterShipping_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip as given.
            _RadioButton_WorkflowProgramDefaultAgentAddressCharacterShipping_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Agent billing-address label.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAgentAddressCharacterBilling_1Normal As String

    ''' <summary>
    ''' The description names the agent's billing address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Vertreters Rechnungsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAgentAddressCharacterBilling_1Normal As String
        Get
            ' Returns the stored agent billing label.
            Return _RadioButton_WorkflowProgramDefaultAgentAddressCharacterBilling_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the agent billing label.
            _RadioButton_WorkflowProgramDefaultAgentAddressCharacterBilling_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the agent billing-address radio button.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAgentAddressCharacterBilling_3ToolTipNormal As String

    ''' <summary>
    ''' Same attribute pattern as the label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Vertreters Rechnungsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAgentAddressCharacterBilling_3ToolTipNormal As String
        Get
            ' Plain read of the agent billing tooltip.
            Return _RadioButton_WorkflowProgramDefaultAgentAddressCharacterBilling_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip unchanged.
            _RadioButton_WorkflowProgramDefaultAgentAddressCharacterBilling_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Agent contact-person label, the last address kind for this owner.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAgentAddressCharacterContactPerson_1Normal As String

    ''' <summary>
    ''' The description names the agent's contact-person address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Vertreters Ansprechpartner-Adresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAgentAddressCharacterContactPerson_1Normal As String
        Get
            ' Returns the stored agent contact-person label.
            Return _RadioButton_WorkflowProgramDefaultAgentAddressCharacterContactPerson_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the agent contact-person label.
            _RadioButton_WorkflowProgramDefaultAgentAddressCharacterContactPerson_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the agent contact-person radio button, which closes the agent group.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAgentAddressCharacterContactPerson_3ToolTipNormal As String

    ''' <summary>
    ''' Same attributes as its label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Vertreters Ansprechpartner-Adresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAgentAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            ' Plain read of the agent contact-person tooltip.
            Return _RadioButton_WorkflowProgramDefaultAgentAddressCharacterContactPerson_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip as given.
            _RadioButton_WorkflowProgramDefaultAgentAddressCharacterContactPerson_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' The association group starts here with the same four address kinds and label-and-tooltip
    ''' pairs as the previous groups.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterVisitor_1Normal As String

    ''' <summary>
    ''' The description names the association's visitor address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Verbandes Besuchsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAssociationAddressCharacterVisitor_1Normal As String
        Get
            ' Returns the association visitor label, or Nothing.
            Return _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterVisitor_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the association visitor label.
            _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterVisitor_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the association visitor-address radio button.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterVisitor_3ToolTipNormal As String

    ''' <summary>
    ''' Same attribute pattern as the label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Verbandes Besuchsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAssociationAddressCharacterVisitor_3ToolTipNormal As String
        Get
            ' Plain read of the association visitor tooltip.
            Return _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterVisitor_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores it with no checks.
            _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterVisitor_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Association shipping-address label.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterShipping_1Normal As String

    ''' <summary>
    ''' The description names the association's shipping address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Verbandes Lieferadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAssociationAddressCharacterShipping_1Normal As String
        Get
            ' Returns the stored association shipping label.
            Return _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterShipping_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the association shipping label.
            _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterShipping_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the association shipping-address radio button.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterShipping_3ToolTipNormal As String

    ''' <summary>
    ''' Same attributes as its label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Verbandes Lieferadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAssociationAddressCharacterShipping_3ToolTipNormal As String
        Get
            ' Plain read of the association shipping tooltip.
            Return _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterShipping_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip unchanged.
            _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterShipping_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Association billing-address label.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterBilling_1Normal As String

    ''' <summary>
    ''' The description names the association's billing address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Verbandes Rechnungsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAssociationAddressCharacterBilling_1Normal As String
        Get
            ' Returns the stored association billing label.
            Return _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterBilling_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the association billing label.
            _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterBilling_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the association billing-address radio button.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterBilling_3ToolTipNormal As String

    ''' <summary>
    ''' Same attribute pattern as the label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Verbandes Rechnungsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAssociationAddressCharacterBilling_3ToolTipNormal As String
        Get
            ' Plain read of the association billing tooltip.
            Return _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterBilling_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip as given.
            _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterBilling_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Association contact-person label.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterContactPerson_1Normal As String

    ''' <summary>
    ''' The description names the association's contact-person address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Verbandes Ansprechpartner-Adresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAssociationAddressCharacterContactPerson_1Normal As String
        Get
            ' Returns the stored association contact-person label.
            Return _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterContactPerson_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the association contact-person label.
            _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterContactPerson_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the association contact-person radio button, which closes the association group.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterContactPerson_3ToolTipNormal As String

    ''' <summary>
    ''' Same attributes as its label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Verbandes Ansprechpartner-Adresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultAssociationAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            ' Plain read of the association contact-person tooltip.
            Return _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterContactPerson_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip unchanged.
            _RadioButton_WorkflowProgramDefaultAssociationAddressCharacterContactPerson_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' The user group starts here and is the last owner to repeat the four address kinds, again as
    ''' independent label and tooltip strings.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultUserAddressCharacterVisitor_1Normal As String

    ''' <summary>
    ''' The description names the employee's visitor address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Mitarbeiters Besuchsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultUserAddressCharacterVisitor_1Normal As String
        Get
            ' Returns the user visitor label, or Nothing if unset.
            Return _RadioButton_WorkflowProgramDefaultUserAddressCharacterVisitor_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the user visitor label.
            _RadioButton_WorkflowProgramDefaultUserAddressCharacterVisitor_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the user visitor-address radio button.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultUserAddressCharacterVisitor_3ToolTipNormal As String

    ''' <summary>
    ''' Same attribute pattern as the label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Mitarbeiters Besuchsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultUserAddressCharacterVisitor_3ToolTipNormal As String
        Get
            ' Plain read of the user visitor tooltip.
            Return _RadioButton_WorkflowProgramDefaultUserAddressCharacterVisitor_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores it with no checks.
            _RadioButton_WorkflowProgramDefaultUserAddressCharacterVisitor_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' User shipping-address label.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultUserAddressCharacterShipping_1Normal As String

    ''' <summary>
    ''' The description names the employee's shipping address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Mitarbeiters Lieferadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultUserAddressCharacterShipping_1Normal As String
        Get
            ' Returns the stored user shipping label.
            Return _RadioButton_WorkflowProgramDefaultUserAddressCharacterShipping_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the user shipping label.
            _RadioButton_WorkflowProgramDefaultUserAddressCharacterShipping_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the user shipping-address radio button.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultUserAddressCharacterShipping_3ToolTipNormal As String

    ''' <summary>
    ''' Same attributes as its label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Mitarbeiters Lieferadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultUserAddressCharacterShipping_3ToolTipNormal As String
        Get
            ' Plain read of the user shipping tooltip.
            Return _RadioButton_WorkflowProgramDefaultUserAddressCharacterShipping_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip as given.
            _RadioButton_WorkflowProgramDefaultUserAddressCharacterShipping_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' User billing-address label.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultUserAddressCharacterBilling_1Normal As String

    ''' <summary>
    ''' The description names the employee's billing address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Mitarbeiters Rechnungsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultUserAddressCharacterBilling_1Normal As String
        Get
            ' Returns the stored user billing label.
            Return _RadioButton_WorkflowProgramDefaultUserAddressCharacterBilling_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the user billing label.
            _RadioButton_WorkflowProgramDefaultUserAddressCharacterBilling_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the user billing-address radio button.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultUserAddressCharacterBilling_3ToolTipNormal As String

    ''' <summary>
    ''' Same attribute pattern as the label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Mitarbeiters Rechnungsadresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultUserAddressCharacterBilling_3ToolTipNormal As String
        Get
            ' Plain read of the user billing tooltip.
            Return _RadioButton_WorkflowProgramDefaultUserAddressCharacterBilling_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip unchanged.
            _RadioButton_WorkflowProgramDefaultUserAddressCharacterBilling_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' User contact-person label.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultUserAddressCharacterContactPerson_1Normal As String

    ''' <summary>
    ''' The description names the employee's contact-person address.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Mitarbeiters Ansprechpartner-Adresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultUserAddressCharacterContactPerson_1Normal As String
        Get
            ' Returns the stored user contact-person label.
            Return _RadioButton_WorkflowProgramDefaultUserAddressCharacterContactPerson_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the user contact-person label.
            _RadioButton_WorkflowProgramDefaultUserAddressCharacterContactPerson_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the user contact-person radio button, which closes the address-display groups.
    ''' </summary>
    Private _RadioButton_WorkflowProgramDefaultUserAddressCharacterContactPerson_3ToolTipNormal As String

    ''' <summary>
    ''' Same attributes as its label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Standard-Anzeige der Adresse des Mitarbeiters Ansprechpartner-Adresse' an.")>
    Overridable Property RadioButton_WorkflowProgramDefaultUserAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            ' Plain read of the user contact-person tooltip.
            Return _RadioButton_WorkflowProgramDefaultUserAddressCharacterContactPerson_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip as given.
            _RadioButton_WorkflowProgramDefaultUserAddressCharacterContactPerson_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the radio button that bases the agency commission on the net amount. Only the
    ''' label is stored here: no percentage or net value is calculated in this class.
    ''' </summary>
    Private _RadioButton_WorkflowProgramAgencyProvisionCharacterNet_1Normal As String

    ''' <summary>
    ''' The description mentions a percentage of net, but that wording is help text only and is not
    ''' tied to any calculation in this file.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Agenturprovision prozentual von Netto berechnen' an.")>
    Overridable Property RadioButton_WorkflowProgramAgencyProvisionCharacterNet_1Normal As String
        Get
            ' Returns the stored commission label, or Nothing if unset.
            Return _RadioButton_WorkflowProgramAgencyProvisionCharacterNet_1Normal
        End Get
        Set(ByVal value As String)
            ' Assigns the commission label with no validation.
            _RadioButton_WorkflowProgramAgencyProvisionCharacterNet_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip companion of the net-commission label. It is the last caption in the region and
    ''' follows the same independent-field pattern.
    ''' </summary>
    Private _RadioButton_WorkflowProgramAgencyProvisionCharacterNet_3ToolTipNormal As String

    ''' <summary>
    ''' Same category and default serialization as every other String caption.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Agenturprovision prozentual von Netto berechnen' an.")>
    Overridable Property RadioButton_WorkflowProgramAgencyProvisionCharacterNet_3ToolTipNormal As String
        Get
            ' Plain read of the commission tooltip.
            Return _RadioButton_WorkflowProgramAgencyProvisionCharacterNet_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Stores the tooltip unchanged. As with every other setter here, no other property is
            ' affected.
            _RadioButton_WorkflowProgramAgencyProvisionCharacterNet_3ToolTipNormal = value
        End Set
    End Property

#End Region


End Class
