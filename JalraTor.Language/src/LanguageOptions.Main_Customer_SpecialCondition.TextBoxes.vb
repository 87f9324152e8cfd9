' Declares a block of localizable captions for the customer special-condition screen, each an
' overridable auto-property of type Text with no initializer. The attributes control how a
' property grid shows and persists them: Category puts every entry under one heading, Description
' supplies the German help text for the selected entry, and
' DesignerSerializationVisibility.Content makes the designer serializer persist the members inside
' each Text object instead of the property as one value. The entries follow a fixed numbering
' pattern: agent-1 commission captions for tiers 4 to 10, agent-2 commission captions for an
' untiered field plus tiers 1 to 10, and scale, net and gross captions for tiers 1 to 7. None of
' these properties has an Implements clause, so none of them maps to a member of iLanguage_KanBan
' by itself.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan




#Region "Main"

#Region "Customer_SpecialCondition"

    ''' <summary>
    ''' The Category string must be spelled exactly the same on every property here, because a
    ''' property grid groups entries by that exact text; one variant spelling would split this block
    ''' under a second heading.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 1 in Prozent des Sonderpreises für die 4. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent1Provision4 As Text
    ''' <summary>
    ''' The German description calls the field the differing commission for agent 1, as a percentage
    ''' of the special price, for the 5th quantity tier. Neighbouring entries differ only in the
    ''' tier number, so a new tier needs the number changed in both the property name and the
    ''' description.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 1 in Prozent des Sonderpreises für die 5. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent1Provision5 As Text
    ''' <summary>
    ''' Content visibility makes designer code generation step into the existing Text instance and
    ''' write out its settable members, rather than assigning a whole new Text to this property.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 1 in Prozent des Sonderpreises für die 6. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent1Provision6 As Text
    ''' <summary>
    ''' Because the property is Overridable, a derived class can replace its getter and setter, and
    ''' callers that hold a LanguageOptions reference then get the derived behaviour.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 1 in Prozent des Sonderpreises für die 7. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent1Provision7 As Text
    ''' <summary>
    ''' Each caption is its own auto-property with its own backing field, so changing one tier's
    ''' Text leaves every other tier's caption unchanged.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 1 in Prozent des Sonderpreises für die 8. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent1Provision8 As Text
    ''' <summary>
    ''' Renaming any of these properties changes the name that designer-generated code and
    ''' reflection-based lookups refer to, so existing persisted settings stop matching the new
    ''' name.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 1 in Prozent des Sonderpreises für die 9. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent1Provision9 As Text
    ''' <summary>
    ''' Tier 10 is the last agent-1 tier. When a grid sorts alphabetically, Agent1Provision10
    ''' appears directly after Agent1Provision1 and before Agent1Provision2, because the character
    ''' '1' sorts before '2'.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 1 in Prozent des Sonderpreises für die 10. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent1Provision10 As Text
    ''' <summary>
    ''' The agent-2 caption without a suffix is described without any quantity tier, so it is a
    ''' separate field from Agent2Provision1. In alphabetical order it sorts just before
    ''' Agent2Provision1, because its name is a prefix of that name.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 2 in Prozent des Sonderpreises' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent2Provision As Text
    ''' <summary>
    ''' Agent 2 starts at tier 1 here, while the agent-1 entries start at tier 4. All agent-1 names
    ''' still sort ahead of agent-2 names, because "Agent1" is less than "Agent2".
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 2 in Prozent des Sonderpreises für die 1. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent2Provision1 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 2 in Prozent des Sonderpreises für die 2. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent2Provision2 As Text
    ''' <summary>
    ''' The tier number is part of the property name only. No code in this file turns it into an
    ''' index, so each tier has to be read or written by its own property name.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 2 in Prozent des Sonderpreises für die 3. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent2Provision3 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 2 in Prozent des Sonderpreises für die 4. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent2Provision4 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 2 in Prozent des Sonderpreises für die 5. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent2Provision5 As Text
    ''' <summary>
    ''' The description text is display data only. Changing its wording affects only the help shown
    ''' in the grid, never the Text value stored in the property.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 2 in Prozent des Sonderpreises für die 6. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent2Provision6 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 2 in Prozent des Sonderpreises für die 7. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent2Provision7 As Text
    ''' <summary>
    ''' Every property in this run repeats the same three attributes. A property that lost its
    ''' Category would appear under the grid's default category, away from this group.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 2 in Prozent des Sonderpreises für die 8. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent2Provision8 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 2 in Prozent des Sonderpreises für die 9. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent2Provision9 As Text
    ''' <summary>
    ''' Tier 10 closes the agent-2 run, so agent 2 has eleven captions here: the untiered one plus
    ''' tiers 1 to 10.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Abweichende Provision für Vertreter 2 in Prozent des Sonderpreises für die 10. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Agent2Provision10 As Text

    ''' <summary>
    ''' The tier captions begin here as triplets, each declared together: the scale caption, which
    ''' the description names only as the nth quantity tier, then its net and gross price captions.
    ''' These triplets stop at tier 7, while the commission captions go up to tier 10.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - 1. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Scale1 As Text
    ''' <summary>
    ''' The description calls this the customer's net price for tier 1. No net value is stored or
    ''' computed here; the property holds only the label text.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden für die 1. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Net1 As Text
    ''' <summary>
    ''' The gross caption follows the same pattern as the net caption. In an alphabetical grid,
    ''' Gross1 sorts ahead of Net1 and Scale1, so the display order differs from the declaration
    ''' order.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden für die 1. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Gross1 As Text

    ''' <summary>
    ''' Tier 2 repeats the scale, net and gross triplet with the suffix 2 in both the names and the
    ''' descriptions. Every tier keeps this triplet shape.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - 2. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Scale2 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden für die 2. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Net2 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden für die 2. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Gross2 As Text

    ''' <summary>
    ''' A tier triplet is only complete when all three properties exist. Adding a Scale entry
    ''' without matching Net and Gross entries leaves that tier with no price captions.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - 3. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Scale3 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden für die 3. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Net3 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden für die 3. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Gross3 As Text

    ''' <summary>
    ''' Tier 4 follows the same pattern. Alphabetical sorting places Scale4 after all Net entries,
    ''' so it appears away from Net4 and Gross4 in the grid.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - 4. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Scale4 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden für die 4. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Net4 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden für die 4. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Gross4 As Text

    ''' <summary>
    ''' Tier 5 repeats the triplet unchanged apart from the number.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - 5. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Scale5 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden für die 5. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Net5 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden für die 5. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Gross5 As Text

    ''' <summary>
    ''' Tier 6 repeats the same triplet. Only the suffix and the ordinal in the German text change.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - 6. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Scale6 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden für die 6. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Net6 As Text
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden für die 6. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Gross6 As Text

    ''' <summary>
    ''' Tier 7 is the last scale triplet. If a tier 8 is added, it needs a new scale, net and gross
    ''' entry, each carrying the same three attributes.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - 7. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Scale7 As Text
    ''' <summary>
    ''' The net caption for tier 7 completes the net series, which runs from Net1 to Net7 with no
    ''' gaps.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Netto) des Kunden für die 7. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Net7 As Text
    ''' <summary>
    ''' Gross7 is the last property in this region. The gross series, like the net and scale series,
    ''' runs from 1 to 7 with no gaps.
    ''' </summary>
    <Category("Main_Customer_SpecialCondition")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Sonderkondition - Preis (Brutto) des Kunden für die 7. Mengenstaffel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Main_Customer_SpecialCondition_Gross7 As Text

#End Region

#End Region

End Class
