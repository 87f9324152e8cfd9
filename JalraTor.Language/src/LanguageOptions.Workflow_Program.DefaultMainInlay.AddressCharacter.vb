' Holds the editable display texts for one area of a workflow program settings screen: captions
' and tooltip captions for the address-choice radio buttons of several party kinds, and captions
' and tooltips for the controls that build a customer match code. Every property here is a plain
' pass-through to a backing field with the same name plus "_Private", so reading gives back
' exactly what was last assigned, with no defaulting, trimming, validation or change notification.
' The Category and Description attributes let a PropertyGrid-style designer list all 42 properties
' under one "Workflow_Program" heading, each with a German hint text. Because the class is
' Partial, these members join the members declared in its other parts into one type, and the
' properties need no particular order of calls.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Public Properties"

#Region "Current UserControl - Workflow_ProgramControl"

    ''' <summary>
    ''' The producer (Hersteller) section contributes only this one entry, the tooltip for the
    ''' contact-person address option. The Category string is what groups it with every other
    ''' property below in a property grid, so changing its spelling would move just this property
    ''' under a separate heading.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Hersteller - Standard-Anzeige der Adresse des Herstellers: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            ' The getter returns the stored reference as it is. If Nothing or an empty string was
            ' assigned, that is exactly what a caller receives, because nothing here substitutes a
            ' fallback text.
            Return RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterContactPerson_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The setter accepts any string and overwrites the previous text. A derived class that
            ' overrides this property and does not call MyBase or write the field itself leaves
            ' the field untouched, so the base getter would keep returning the old text.
            RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The agent (Vertreter) block starts here. It covers four address kinds in the fixed order
    ''' visit, shipping, billing and contact person, and each has a caption ending in "_1Normal"
    ''' followed by a tooltip ending in "_3ToolTipNormal", which gives eight properties. The
    ''' association and employee blocks below repeat this order, so each address kind appears once
    ''' per party kind.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterVisitor_1Normal As String
        Get
            ' Reading has no side effects, so a form can call this getter on every refresh without
            ' changing any state of the options object.
            Return RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterVisitor_1Normal_Private
        End Get
        Set(value As String)
            ' The setter raises no event. A control that already shows the old caption does not
            ' update when this is set; it changes only when something reads the property again.
            RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterVisitor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This tooltip text is independent of the visit-address caption above. Setting one never
    ''' changes the other, so a fully translated radio button needs both assignments.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterVisitor_3ToolTipNormal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterVisitor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterVisitor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text is a constant compiled into the attribute. Editing its German wording
    ''' changes only the hint a designer shows and never the caption that the property returns at
    ''' run time.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Lieferadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterShipping_1Normal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterShipping_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterShipping_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This name differs from the shipping caption above only in its ending. The Description texts
    ''' tie "_1Normal" to the caption and "_3ToolTipNormal" to the ToolTip caption throughout this
    ''' file.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Lieferadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterShipping_3ToolTipNormal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterShipping_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterShipping_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The property carries no Implements clause, so it is not bound to any iLanguage_KanBan
    ''' member. Renaming it affects only code that uses it by name, not the interface implementation
    ''' declared for the class.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterBilling_1Normal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterBilling_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterBilling_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterBilling_3ToolTipNormal As String
        Get
            ' The getter can return Nothing when Nothing was stored, because the setter lets it
            ' through. Code that copies this into a tooltip gets no guarantee of a non-empty
            ' string from here.
            Return RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterBilling_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterBilling_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The contact-person caption is the last of the four address kinds for the agent. Together
    ''' with the tooltip below it, it completes the eight agent properties.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterContactPerson_1Normal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterContactPerson_1Normal_Private
        End Get
        Set(value As String)
            ' Only the reference is stored. .NET strings are immutable, so nothing done elsewhere
            ' to a string variable can alter the caption held here after the assignment.
            RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterContactPerson_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' After this tooltip the address order restarts at the visit address, now for the association.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Vertreter - Standard-Anzeige der Adresse des Vertreters: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterContactPerson_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAgentAddressCharacterContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The association (Verband) block has the same four address kinds and the same
    ''' caption-then-tooltip pairing as the agent block, again eight properties. Only the party word
    ''' in the names and in the Description texts changes.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterVisitor_1Normal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterVisitor_1Normal_Private
        End Get
        Set(value As String)
            ' Set and get are symmetric. After "X" is assigned, the getter returns "X" until the
            ' next assignment, because no other member in this part of the class writes this
            ' field.
            RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterVisitor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text repeats the caption's wording with "ToolTip" added. That is the only
    ''' way the designer hint tells apart the two association visit-address entries.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterVisitor_3ToolTipNormal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterVisitor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterVisitor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The nested #Region blocks only fold the code in the editor. They have no effect on the
    ''' compiled type, on member lookup, or on how a property grid groups these entries, which
    ''' depends on the Category attribute alone.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Lieferadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterShipping_1Normal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterShipping_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterShipping_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Because the property is Overridable, a derived class can return a computed tooltip instead
    ''' of the field. The base setter would still write the field, but the override decides what
    ''' readers see.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Lieferadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterShipping_3ToolTipNormal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterShipping_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterShipping_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the billing-address caption for the association. Like the others, it stores free
    ''' text, and no check ties it to the radio button it labels.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterBilling_1Normal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterBilling_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterBilling_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterBilling_3ToolTipNormal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterBilling_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Assigning the same text twice is harmless. The field is simply overwritten, and
            ' nothing counts, compares or records the assignments.
            RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterBilling_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The contact-person caption for the association is followed by its tooltip, which closes the
    ''' association block.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterContactPerson_1Normal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterContactPerson_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterContactPerson_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Verband - Standard-Anzeige der Adresse des Verbandes: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterContactPerson_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayAssociationAddressCharacterContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The employee (Mitarbeiter) block again follows the order visit, shipping, billing and
    ''' contact person, each as caption then tooltip. With the agent and association blocks this
    ''' gives 24 radio-button texts of one shape, while the producer section adds one.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterVisitor_1Normal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterVisitor_1Normal_Private
        End Get
        Set(value As String)
            ' No locking is used. If one thread sets this caption while another reads it, the
            ' reader sees either the old or the new reference, because reference assignment is
            ' atomic in .NET.
            RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterVisitor_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Besuchsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterVisitor_3ToolTipNormal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterVisitor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterVisitor_3ToolTipNormal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Lieferadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterShipping_1Normal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterShipping_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterShipping_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Lieferadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterShipping_3ToolTipNormal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterShipping_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterShipping_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Category value is spelled exactly as in the earlier blocks. A property grid groups
    ''' entries by that string, so the employee entries stay under the same heading as the agent and
    ''' association entries.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterBilling_1Normal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterBilling_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterBilling_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Rechnungsadresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterBilling_3ToolTipNormal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterBilling_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterBilling_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the contact-person caption for the employee. Its tooltip below it is the last
    ''' radio-button text in the file.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterContactPerson_1Normal As String
        Get
            Return RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterContactPerson_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterContactPerson_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard-Anzeige der Adresse des Mitarbeiters: Ansprechpartner-Adresse' an.")>
    Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterContactPerson_3ToolTipNormal As String
        Get
            ' This getter is the final one in the address part. The match-code texts that follow
            ' use names with a ComboBox prefix but have the same get/set shape.
            Return RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterContactPerson_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_Workflow_Program_DefaultMainInlayUserAddressCharacterContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The customer match-code block alternates selection n and character count n, each as caption
    ''' then tooltip, for n from 1 to 4. It ends with the caption for selection 5, which makes 17
    ''' properties here. All of them only hold display text; none of them builds or checks a match
    ''' code.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection1_1Normal As String
        Get
            ' The getter returns the caption for selection 1 unchanged. An empty string assigned
            ' earlier comes back empty, not replaced by a default.
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection1_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This tooltip is linked to the caption above only by the shared "TextSection1" part of the
    ''' name. The code holds no reference between the two values.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection1_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Only the caption for the character-count field of selection 1 lives here, as text. This
    ''' property parses, limits or stores no number, so a count range has to be enforced wherever
    ''' the count itself is read.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount1_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount1_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the count field of selection 1 is stored and returned exactly like its
    ''' caption, with no length check.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount1_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Selection 2 repeats the caption/tooltip pair of selection 1. Per the Description texts, the
    ''' numbers 1 to 5 in these names track the position of a part within the composed match code.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection2_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection2_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection2_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection2_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' For each selection n, the caption of its count field sits two properties after the caption
    ''' of the selection itself. Here that is TextSection2, then its tooltip, then this TextCount2
    ''' caption.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount2_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount2_1Normal_Private
        End Get
        Set(value As String)
            ' Like every setter here, this one performs no trimming. A caption stored with leading
            ' or trailing spaces is returned with them.
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount2_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount2_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Selection 3 begins the third section/count group and keeps the same four-property pattern as
    ''' groups 1 and 2.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection3_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection3_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection3_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection3_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The tooltip for selection 3 is written directly to its field. No other property's
            ' value is read or updated as a side effect.
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the character count of selection 3, a text label only, with the same
    ''' storage rules as the count captions above.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount3_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount3_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount3_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount3_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' A Nothing value assigned here is kept as Nothing. Callers that concatenate it get an
            ' empty contribution in Visual Basic, while calling methods on it would fail.
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Selection 4 opens the last complete group, consisting of section caption, section tooltip,
    ''' count caption and count tooltip.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection4_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection4_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection4_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Count 4 is the last count entry. After its tooltip the pattern continues only with the
    ''' caption for selection 5.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount4_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount4_1Normal_Private = value
        End Set
    End Property

    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount4_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' This setter, like the others, replaces the whole text in one assignment. No partial
            ' update or appending happens.
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The caption for selection 5 is the last member in this part of the class. Like the others,
    ''' it returns and stores its text unchanged through the "_Private" field.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection5_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection5_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection5_1Normal_Private = value
        End Set
    End Property

#End Region

#End Region
End Class
