Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' All captions in this class share the category "Global_Scale", so the property grid lists
    ''' them under one heading. Changing the category string on a single property moves that
    ''' caption into a separate group of its own.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale2_ProvisionAgent1 As Text

    ''' <summary>
    ''' These are auto-implemented properties with no initializer, so a caption that was never
    ''' assigned reads as Nothing, not as an empty Text. Code that reads a caption has to allow
    ''' for Nothing.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale3_ProvisionAgent1 As Text

    ''' <summary>
    ''' Tier 4 for agent 1 follows the tier 2 and 3 entries. The digit after "Scale" in the name has
    ''' to equal the number after "Staffel" in the Description, or the grid help text describes a
    ''' different field.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale4_ProvisionAgent1 As Text

    ''' <summary>
    ''' DesignerSerializationVisibility.Content tells designer code generation to write out the
    ''' members of the object held here, rather than emitting a single assignment of a whole object
    ''' to the property.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale5_ProvisionAgent1 As Text

    ''' <summary>
    ''' The Description attribute is metadata that feeds a property grid's help pane when this entry
    ''' is selected. It is separate from the caption value stored in the property.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 6' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale6_ProvisionAgent1 As Text

    ''' <summary>
    ''' Because the property is Overridable, a derived class that overrides it replaces both the
    ''' getter and the setter. The storage declared here is then used only if the override goes
    ''' through MyBase.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 7' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale7_ProvisionAgent1 As Text

    ''' <summary>
    ''' The setter is the compiler-generated one, so it stores whatever is passed, Nothing included,
    ''' with no range check and no change event raised from this file.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 8' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale8_ProvisionAgent1 As Text

    ''' <summary>
    ''' Tier 9 closes the single-digit run for agent 1. The Category string must match
    ''' "Global_Scale" character for character, because any other spelling opens a separate heading
    ''' in the grid.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 9' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale9_ProvisionAgent1 As Text

    ''' <summary>
    ''' The Description names the agent first and the tier second ("Vertreter 1 - Staffel 10"),
    ''' while the property name puts the tier first (Scale10_ProvisionAgent1). Searching for one
    ''' form will not find the other.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 10' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale10_ProvisionAgent1 As Text

    ''' <summary>
    ''' The agent 2 captions repeat the agent 1 naming with ProvisionAgent2 in place of
    ''' ProvisionAgent1. When a tier number changes, the name and the "Vertreter 2 - Staffel"
    ''' text must change together.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale1_ProvisionAgent2 As Text

    ''' <summary>
    ''' Agent 2 keeps its own property for each tier, so setting txt_Global_Scale2_ProvisionAgent1
    ''' leaves this tier 2 caption for agent 2 untouched.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale2_ProvisionAgent2 As Text

    ''' <summary>
    ''' None of the properties in this file carries an Implements clause, so this file maps none of
    ''' these captions onto a member of iLanguage_KanBan.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale3_ProvisionAgent2 As Text

    ''' <summary>
    ''' As an example, tier 4 of agent 2 is this property, and its Description reads "Vertreter 2 -
    ''' Staffel 4". The tier 4 caption for agent 1 is stored separately in
    ''' txt_Global_Scale4_ProvisionAgent1.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale4_ProvisionAgent2 As Text

    ''' <summary>
    ''' The agent 2 field captions use the same Text type and attributes as the agent 1 set, so code
    ''' written against one agent's property compiles for the other once the suffix changes.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale5_ProvisionAgent2 As Text

    ''' <summary>
    ''' In a grid sorted by name, the agent 1 and agent 2 entries of one tier sit next to each
    ''' other. Each name carries the tier digit before the agent suffix, as in
    ''' Scale6_ProvisionAgent1 followed by Scale6_ProvisionAgent2.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 6' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale6_ProvisionAgent2 As Text

    ''' <summary>
    ''' Tier 7 of agent 2. Like every member here it is a Public instance property, so each
    ''' LanguageOptions object holds its own set of captions.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 7' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale7_ProvisionAgent2 As Text

    ''' <summary>
    ''' Tier 8 of agent 2. An override in a derived class may redeclare Category or Description to
    ''' regroup or relabel just this entry.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 8' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale8_ProvisionAgent2 As Text

    ''' <summary>
    ''' Tier 9 of agent 2. Its Description keeps the "Global - Staffel - Provision Vertreter N -
    ''' Staffel M" shape used by its neighbours, so the help texts read alike in the grid.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 9' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale9_ProvisionAgent2 As Text

    ''' <summary>
    ''' Tier 10 is the last agent 2 field caption. In a name-sorted grid it appears among the tier 1
    ''' entries, not after tier 9, because names compare character by character and "Scale10" starts
    ''' with "Scale1".
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 10' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale10_ProvisionAgent2 As Text

    ''' <summary>
    ''' List-view column captions are plain String values, unlike the Text-typed field captions
    ''' above. lsv_clm_Global_ScaleN is the caption of the tier column itself; the _PriceNet and
    ''' _PriceGross sets that follow caption the price columns of the same tier N.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale1 As String
    ''' <summary>
    ''' Each column caption is Overridable like the field captions, so a derived language class
    ''' can replace one header without redeclaring the others.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale2 As String
    ''' <summary>
    ''' Tier 3 column header. A String caption that was never set also reads as Nothing, so code
    ''' that fills a column header from it must allow for Nothing, as with the Text captions.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale3 As String
    ''' <summary>
    ''' Tier 4 header. It pairs with lsv_clm_Global_Scale4_PriceNet and
    ''' lsv_clm_Global_Scale4_PriceGross further down, and all three carry the tier number 4.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale4 As String
    ''' <summary>
    ''' Tier 5 header. Column captions have no agent suffix, so there is one header per tier,
    ''' whereas the txt_ field captions exist once for each agent and tier.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale5 As String
    ''' <summary>
    ''' Tier 6 header. String is immutable, so this caption changes only when a new string is
    ''' assigned to the property.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 6' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale6 As String
    ''' <summary>
    ''' Tier 7 header. A derived language class that overrides only this member still uses the
    ''' declarations here for every other tier.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 7' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale7 As String
    ''' <summary>
    ''' Tier 8 header. In a name-sorted Global_Scale heading, the lsv_clm_ prefix keeps all column
    ''' captions together and ahead of the txt_ captions.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 8' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale8 As String
    ''' <summary>
    ''' Tier 9 header. Its Description has no agent part and reads "Staffel - Staffel 9", consistent
    ''' with the name, which has no agent number.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 9' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale9 As String
    ''' <summary>
    ''' Tier 10 header, the last of the tier columns. As with the field captions, "Scale10" sorts
    ''' among the "Scale1" names in an alphabetical listing.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 10' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale10 As String

    ''' <summary>
    ''' Net price columns use the same tier index as the tier columns. For example, tier 3 pairs
    ''' lsv_clm_Global_Scale3 with lsv_clm_Global_Scale3_PriceNet, so renumbering one set means
    ''' renumbering the other.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale1_PriceNet As String
    ''' <summary>
    ''' Net price header for tier 2, paired with lsv_clm_Global_Scale2. Its Description says "Preis
    ''' (Netto)", which is the only text that sets it apart from the gross entry of the same tier.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale2_PriceNet As String
    ''' <summary>
    ''' Tier 3 net price header. It is independent of lsv_clm_Global_Scale3, so one can hold a
    ''' caption while the other is still Nothing.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale3_PriceNet As String
    ''' <summary>
    ''' Tier 4 net price header. In a name-sorted grid, the _PriceGross and _PriceNet entries of a
    ''' tier follow the plain tier entry, because their names extend its name.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale4_PriceNet As String
    ''' <summary>
    ''' Tier 5 net price header. It is a String with the same three attributes as the tier headers,
    ''' so a property grid edits it as a plain text entry.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale5_PriceNet As String
    ''' <summary>
    ''' Tier 6 net price header. Its declaration has no initializer, so its starting value depends
    ''' entirely on whatever code assigns it.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 6' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale6_PriceNet As String
    ''' <summary>
    ''' Tier 7 net price header. A derived class may override it alone to change this help text or
    ''' value without touching other tiers.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 7' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale7_PriceNet As String
    ''' <summary>
    ''' Tier 8 net price header. Pairing is by index: lsv_clm_Global_Scale8 names the tier column
    ''' and this property names its net price column.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 8' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale8_PriceNet As String
    ''' <summary>
    ''' Tier 9 net price header. The Description ends with "Staffel 9" after the price kind, so the
    ''' tier number is the last token in each list-view description here.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 9' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale9_PriceNet As String
    ''' <summary>
    ''' Tier 10 net price header. "Netto" in the Description and "Net" in the name must stay in step
    ''' if net and gross entries are ever exchanged.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 10' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale10_PriceNet As String

    ''' <summary>
    ''' Gross price columns follow the same tier index. lsv_clm_Global_Scale1_PriceGross belongs
    ''' with lsv_clm_Global_Scale1 and lsv_clm_Global_Scale1_PriceNet, and its Description says
    ''' "Preis (Brutto)" where the net set says "Preis (Netto)".
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale1_PriceGross As String
    ''' <summary>
    ''' Tier 2 gross price header. It has the same type and attributes as
    ''' lsv_clm_Global_Scale2_PriceNet, so the two differ only in name and Description text.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale2_PriceGross As String
    ''' <summary>
    ''' Tier 3 gross price header. In a name-sorted grid it comes just before
    ''' lsv_clm_Global_Scale3_PriceNet, because "Gross" sorts before "Net".
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale3_PriceGross As String
    ''' <summary>
    ''' Tier 4 gross price header. The grid shows it under Global_Scale with the Text-typed field
    ''' captions, because grouping follows only the Category string and not the property type.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale4_PriceGross As String
    ''' <summary>
    ''' Tier 5 gross price header. Being Overridable, its getter can be replaced in a derived class
    ''' while the storage declared here stays reachable through MyBase.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale5_PriceGross As String
    ''' <summary>
    ''' Tier 6 gross price header. Its Description reads "Preis (Brutto) - Staffel 6", which matches
    ''' the 6 in the name.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 6' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale6_PriceGross As String
    ''' <summary>
    ''' Tier 7 gross price header, the last member of this class part. Like every caption here it is
    ''' Public, so any code holding a LanguageOptions can read or replace it.
    ''' </summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 7' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale7_PriceGross As String

End Class
