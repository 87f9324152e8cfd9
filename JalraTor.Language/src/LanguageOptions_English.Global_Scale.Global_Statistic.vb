Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Global"

#Region "Global[Scale]"

    ''' <summary>
    ''' Every property here overrides a member of LanguageOptions, so code holding a LanguageOptions
    ''' reference gets these English captions. Each name and type, String or Text, must stay as the
    ''' base declares it or the override no longer compiles. Category groups the entry in the
    ''' property grid, and the German Description is the help text shown for it. Neither one changes
    ''' the caption value.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 8' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale8_PriceGross As String
        Get
            ' The getter returns the backing field as it is. Nothing here substitutes a default
            ' caption when the field holds Nothing, and every getter in this file behaves the same
            ' way.
            Return Me._lsv_clm_Global_Scale8_PriceGross
        End Get
        Set(value As String)
            ' The setter stores whatever it receives, including Nothing or an empty string. It
            ' does no trimming or length check and raises no change notification. The same holds
            ' for every setter in this file.
            Me._lsv_clm_Global_Scale8_PriceGross = value
        End Set
    End Property

    ''' <summary>
    ''' The order of these three attributes has no effect. Category, Description and
    ''' DesignerSerializationVisibility are looked up by type through reflection, so reordering them
    ''' changes nothing that the property grid or the designer sees.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 9' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale9_PriceGross As String
        Get
            ' Each getter reads the field whose name is its property name with a leading
            ' underscore. A copied block must get the new digit in the property name, in both
            ' field references and in the Description. Otherwise the copy reads and writes the
            ' previous tier's field.
            Return Me._lsv_clm_Global_Scale9_PriceGross
        End Get
        Set(value As String)
            ' Strings are immutable, so storing the reference is enough. If the caller later
            ' assigns a new string to its own variable, the caption held here stays as it was when
            ' the setter ran.
            Me._lsv_clm_Global_Scale9_PriceGross = value
        End Set
    End Property

    ''' <summary>
    ''' Tier 10 puts two digits after Scale. Any matching of these names by pattern must allow one
    ''' or two digits there, as in Scale9_PriceGross beside Scale10_PriceGross.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 10' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale10_PriceGross As String
        Get
            ' Get and Set touch only this one field. A caption set through any reference to this
            ' instance is what every later read returns, until the next set replaces it.
            Return Me._lsv_clm_Global_Scale10_PriceGross
        End Get
        Set(value As String)
            ' A new caption simply replaces the old one. No earlier value is kept, so there is
            ' nothing to restore it from after an assignment.
            Me._lsv_clm_Global_Scale10_PriceGross = value
        End Set
    End Property

    ''' <summary>
    ''' Agency commission headers cover all ten tiers, Scale1 to Scale10. The gross price headers in
    ''' this class start at tier 8.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 1' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale1_ProvisionAgency As String
        Get
            ' The getter consults no tier number and no other property, so each tier caption is
            ' independent. Changing tier 1 leaves tiers 2 to 10 of the agency series as they were.
            Return Me._lsv_clm_Global_Scale1_ProvisionAgency
        End Get
        Set(value As String)
            ' Assigning tier 1 here does not affect the gross price headers or the representative
            ' series. Each of them writes a field of its own.
            Me._lsv_clm_Global_Scale1_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' This Description differs from its neighbours only in the trailing Staffel number, here 2.
    ''' Keep that number equal to the digit after Scale in the property name, so the help text names
    ''' the tier being edited.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 2' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale2_ProvisionAgency As String
        Get
            Return Me._lsv_clm_Global_Scale2_ProvisionAgency
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale2_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' The Category value is a literal repeated on every property. A different spelling, such as
    ''' Global_Scales, would put this entry in a group of its own in the property grid, away from
    ''' the other tiers.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 3' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale3_ProvisionAgency As String
        Get
            Return Me._lsv_clm_Global_Scale3_ProvisionAgency
        End Get
        Set(value As String)
            ' Assigning an equal string again just overwrites the field with the same text.
            ' Nothing here counts, compares or reacts to the change.
            Me._lsv_clm_Global_Scale3_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' If an override is removed, calls through a LanguageOptions reference fall back to the base
    ''' declaration. If the base marks the member MustOverride, the class no longer compiles
    ''' instead.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 4' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale4_ProvisionAgency As String
        Get
            Return Me._lsv_clm_Global_Scale4_ProvisionAgency
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale4_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' The tiers are separate properties, not an indexed collection. Tier 5 cannot be reached by a
    ''' number and is read only through its own property name.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 5' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale5_ProvisionAgency As String
        Get
            Return Me._lsv_clm_Global_Scale5_ProvisionAgency
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale5_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' The region label Global[Scale] only folds this block in the editor. The grouping users see
    ''' comes solely from the Category string, which is written Global_Scale with an underscore.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 6' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale6_ProvisionAgency As String
        Get
            Return Me._lsv_clm_Global_Scale6_ProvisionAgency
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale6_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' An override must keep the access level of the member it overrides. This property therefore
    ''' stays Public for as long as the base member is Public.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 7' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale7_ProvisionAgency As String
        Get
            Return Me._lsv_clm_Global_Scale7_ProvisionAgency
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale7_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Agency tier 8 shares its tier number with gross price tier 8 at the top of this region but
    ''' reads a different field. The two headers can carry different captions.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 8' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale8_ProvisionAgency As String
        Get
            Return Me._lsv_clm_Global_Scale8_ProvisionAgency
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale8_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Declaration order inside the region has no runtime meaning. Moving tier 9 below tier 10
    ''' changes neither the values nor how the properties are looked up by name.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 9' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale9_ProvisionAgency As String
        Get
            Return Me._lsv_clm_Global_Scale9_ProvisionAgency
        End Get
        Set(value As String)
            ' Setting tier 9 stores only into its own field. A caption meant for all tiers has to
            ' be assigned to each of the ten properties in turn.
            Me._lsv_clm_Global_Scale9_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' A text search for Scale1 also matches the Scale10 properties of every series. Search for
    ''' Scale1_ with the underscore to hit tier 1 alone.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 10' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale10_ProvisionAgency As String
        Get
            ' When the property grid lists properties by name, Scale10 sorts next to the Scale1
            ' entries and before Scale2, because the comparison is done character by character on
            ' the name. In that view tier 10 does not appear after tier 9.
            Return Me._lsv_clm_Global_Scale10_ProvisionAgency
        End Get
        Set(value As String)
            ' This is the last agency tier. The Agent1 series below starts again at Scale1 with
            ' its own ten fields.
            Me._lsv_clm_Global_Scale10_ProvisionAgency = value
        End Set
    End Property


    ''' <summary>
    ''' Three commission series (agency, representative 1, representative 2) with ten tiers each,
    ''' plus the three gross price tiers, give 10 × 3 + 3 = 33 column header properties in
    ''' Global_Scale. In each name the tier number comes after Scale, and the series comes last.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 1' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale1_ProvisionAgent1 As String
        Get
            ' Agent1 and Agent2 properties of the same tier are separate fields. A caption set for
            ' representative 1 is never returned by a read of representative 2.
            Return Me._lsv_clm_Global_Scale1_ProvisionAgent1
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale1_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' This Description names Vertreter 1 and Staffel 2. The representative number in the text
    ''' should match the digit after Agent, just as the Staffel number matches the digit after
    ''' Scale.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 2' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale2_ProvisionAgent1 As String
        Get
            ' Reading tier 2 of representative 1 has no side effect. Repeated reads return
            ' whatever the field held at the last set.
            Return Me._lsv_clm_Global_Scale2_ProvisionAgent1
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale2_ProvisionAgent1 = value
        End Set
    End Property

    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 3' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale3_ProvisionAgent1 As String
        Get
            Return Me._lsv_clm_Global_Scale3_ProvisionAgent1
        End Get
        Set(value As String)
            ' The setter of tier 3 and the getter of tier 3 share only this field. No other
            ' property reads or writes it.
            Me._lsv_clm_Global_Scale3_ProvisionAgent1 = value
        End Set
    End Property

    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 4' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale4_ProvisionAgent1 As String
        Get
            Return Me._lsv_clm_Global_Scale4_ProvisionAgent1
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale4_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' For tier 5 the property name carries the 5 after Scale and the 1 after Agent. Both digits
    ''' must be kept when a block is copied to a new tier or series.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 5' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale5_ProvisionAgent1 As String
        Get
            Return Me._lsv_clm_Global_Scale5_ProvisionAgent1
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale5_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Tier 6 follows the same attribute set as every tier before it. Leaving one attribute off
    ''' would only change how this single entry is grouped, described or serialized.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 6' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale6_ProvisionAgent1 As String
        Get
            Return Me._lsv_clm_Global_Scale6_ProvisionAgent1
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale6_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Override here means the base member is declared Overridable or MustOverride. Code calling
    ''' through the base type reaches this body at run time, not the base one.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 7' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale7_ProvisionAgent1 As String
        Get
            Return Me._lsv_clm_Global_Scale7_ProvisionAgent1
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale7_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Representative 1 tier 8 is one of the ten Agent1 headers. Its caption is independent of
    ''' agency tier 8 and of gross price tier 8.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 8' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale8_ProvisionAgent1 As String
        Get
            Return Me._lsv_clm_Global_Scale8_ProvisionAgent1
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale8_ProvisionAgent1 = value
        End Set
    End Property

    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 9' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale9_ProvisionAgent1 As String
        Get
            ' The getter for tier 9 of the first representative returns the field unchanged.
            ' Formatting, such as adding the tier number to the text, is not done here.
            Return Me._lsv_clm_Global_Scale9_ProvisionAgent1
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale9_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Tier 10 ends the Agent1 series. As with the agency series, its name carries two digits after
    ''' Scale.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 10' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale10_ProvisionAgent1 As String
        Get
            Return Me._lsv_clm_Global_Scale10_ProvisionAgent1
        End Get
        Set(value As String)
            ' After this setter runs, only the representative 1 tier 10 caption has changed. The
            ' Agent2 series that follows keeps its own values.
            Me._lsv_clm_Global_Scale10_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' The second representative series repeats the first tier for tier. The names differ only in
    ''' the trailing digit, so a search for Agent1 never matches these properties.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 1' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale1_ProvisionAgent2 As String
        Get
            ' Tier 1 of representative 2 reads its own field. Copying the Agent1 block requires
            ' changing Agent1 to Agent2 in the property name and both field references.
            Return Me._lsv_clm_Global_Scale1_ProvisionAgent2
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale1_ProvisionAgent2 = value
        End Set
    End Property

    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 2' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale2_ProvisionAgent2 As String
        Get
            Return Me._lsv_clm_Global_Scale2_ProvisionAgent2
        End Get
        Set(value As String)
            ' This setter affects representative 2 tier 2 only. An Agent1 caption for the same
            ' tier must be set separately.
            Me._lsv_clm_Global_Scale2_ProvisionAgent2 = value
        End Set
    End Property

    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 3' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale3_ProvisionAgent2 As String
        Get
            Return Me._lsv_clm_Global_Scale3_ProvisionAgent2
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale3_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' The Description names Vertreter 2 and Staffel 4. It has to be kept in step with the digits
    ''' in the property name by hand, since nothing checks the two against each other.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 4' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale4_ProvisionAgent2 As String
        Get
            Return Me._lsv_clm_Global_Scale4_ProvisionAgent2
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale4_ProvisionAgent2 = value
        End Set
    End Property

    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 5' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale5_ProvisionAgent2 As String
        Get
            ' Reading tier 5 of representative 2 returns the stored value. It has no fallback to
            ' the representative 1 caption of the same tier.
            Return Me._lsv_clm_Global_Scale5_ProvisionAgent2
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale5_ProvisionAgent2 = value
        End Set
    End Property

    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 6' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale6_ProvisionAgent2 As String
        Get
            Return Me._lsv_clm_Global_Scale6_ProvisionAgent2
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale6_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' Tier 7 keeps the same three attributes as the rest of the series. Removing the Category
    ''' would place this entry under the grid's default group instead of Global_Scale.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 7' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale7_ProvisionAgent2 As String
        Get
            Return Me._lsv_clm_Global_Scale7_ProvisionAgent2
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale7_ProvisionAgent2 = value
        End Set
    End Property

    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 8' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale8_ProvisionAgent2 As String
        Get
            ' The tier 8 getter for representative 2 reads a field distinct from the agency and
            ' representative 1 tier 8 fields.
            Return Me._lsv_clm_Global_Scale8_ProvisionAgent2
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale8_ProvisionAgent2 = value
        End Set
    End Property

    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 9' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale9_ProvisionAgent2 As String
        Get
            Return Me._lsv_clm_Global_Scale9_ProvisionAgent2
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Scale9_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' Tier 10 of representative 2 is the final Global_Scale property in this region. The next
    ''' region switches the category to Global_Statistic.
    ''' </summary>
    <ComponentModel.Category("Global_Scale")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 10' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Scale10_ProvisionAgent2 As String
        Get
            Return Me._lsv_clm_Global_Scale10_ProvisionAgent2
        End Get
        Set(value As String)
            ' This is the last setter in Global_Scale. It stores the caption without touching any
            ' statistic field.
            Me._lsv_clm_Global_Scale10_ProvisionAgent2 = value
        End Set
    End Property

#End Region

#Region "Global_Statistic"

    ''' <summary>
    ''' Unlike the column headers, the statistic labels, radio buttons and list items are typed
    ''' Text. With DesignerSerializationVisibility.Content, the designer serializer writes out the
    ''' members of the object this getter returns rather than one assignment of a new value. What
    ''' the designer writes therefore depends on the object held in the backing field. The property
    ''' grid sorts categories by name in its default view, so Global_Scale comes before
    ''' Global_Statistic whatever the order in this file.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Statistik - Auswahl - Zeitraum' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_Statistic_Selection_CaptionCompleteCumulative As Text
        Get
            ' This property is declared As Text, so the override must be As Text as well. A String
            ' override of the same name would not match the base member and would not compile.
            Return Me._lbl_Global_Statistic_Selection_CaptionCompleteCumulative
        End Get
        Set(value As Text)
            ' The setter replaces the held Text with the value passed in. Nothing here merges the
            ' new value with the old one.
            Me._lbl_Global_Statistic_Selection_CaptionCompleteCumulative = value
        End Set
    End Property

    ''' <summary>
    ''' The name shares AgentProvision with two radio button properties further down, but nothing in
    ''' this class links them. Each is read and written on its own.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Statistik - Auswahl - Vertreter-Provision' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Global_Statistic_Selection_CaptionAgentProvision As Text
        Get
            ' The getter for this label returns the field directly, with no lookup by culture or
            ' key inside this method.
            Return Me._lbl_Global_Statistic_Selection_CaptionAgentProvision
        End Get
        Set(value As Text)
            Me._lbl_Global_Statistic_Selection_CaptionAgentProvision = value
        End Set
    End Property

    ''' <summary>
    ''' The Complete and Cumulative radio captions are separate fields. Setting one does not clear
    ''' or change the other, because this class holds captions only.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Statistik - Anzeigeoption - Gesamt-Statistik' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Global_Statistic_StatisticShow_Complete As Text
        Get
            Return Me._rad_Global_Statistic_StatisticShow_Complete
        End Get
        Set(value As Text)
            Me._rad_Global_Statistic_StatisticShow_Complete = value
        End Set
    End Property

    ''' <summary>
    ''' The Category string Global_Statistic must match exactly on each statistic property.
    ''' Otherwise the entry forms a separate group in the property grid.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Statistik - Anzeigeoption - Statistik Kumuliert' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Global_Statistic_StatisticShow_Cumulative As Text
        Get
            Return Me._rad_Global_Statistic_StatisticShow_Cumulative
        End Get
        Set(value As Text)
            ' Assigning the Cumulative caption leaves the Complete caption and both
            ' agent-commission captions as they were.
            Me._rad_Global_Statistic_StatisticShow_Cumulative = value
        End Set
    End Property

    ''' <summary>
    ''' This radio button and the next one carry the same descriptions as the two display-option
    ''' buttons above them. In the property grid, only the property name separates the
    ''' agent-commission pair, AgentProvisionComplete and AgentProvisionSeperated, from the general
    ''' pair.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Statistik - Anzeigeoption - Gesamt-Statistik' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Global_Statistic_StatisticShow_AgentProvisionComplete As Text
        Get
            ' The AgentProvisionComplete caption is read from its own field. It shares no storage
            ' with rad_Global_Statistic_StatisticShow_Complete despite the matching description.
            Return Me._rad_Global_Statistic_StatisticShow_AgentProvisionComplete
        End Get
        Set(value As Text)
            Me._rad_Global_Statistic_StatisticShow_AgentProvisionComplete = value
        End Set
    End Property

    ''' <summary>
    ''' The property must be spelled AgentProvisionSeperated exactly as the base declares it.
    ''' Overrides matches by name, and a different spelling would override nothing.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Statistik - Anzeigeoption - Statistik Kumuliert' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Global_Statistic_StatisticShow_AgentProvisionSeperated As Text
        Get
            Return Me._rad_Global_Statistic_StatisticShow_AgentProvisionSeperated
        End Get
        Set(value As Text)
            ' This is the last of the four radio captions in this region. Each setter writes only
            ' its own field.
            Me._rad_Global_Statistic_StatisticShow_AgentProvisionSeperated = value
        End Set
    End Property

    ''' <summary>
    ''' The statistic column headers Name, Source and Type are plain String values. The selection
    ''' captions and list items in the same category are Text, so both kinds appear side by side
    ''' under Global_Statistic.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Statistik - Name' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Statistic_Name As String
        Get
            ' The Name column header is a String, like the Global_Scale headers. It accepts plain
            ' string assignments without any conversion.
            Return Me._lsv_clm_Global_Statistic_Name
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Statistic_Name = value
        End Set
    End Property

    ''' <summary>
    ''' The Source header follows the Name header in this region. Declaration order has no effect on
    ''' column order, which this class does not hold.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Statistik - Herkunft' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Statistic_Source As String
        Get
            Return Me._lsv_clm_Global_Statistic_Source
        End Get
        Set(value As String)
            ' Setting the Source header stores the string as given. Only this one field is
            ' written.
            Me._lsv_clm_Global_Statistic_Source = value
        End Set
    End Property

    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Statistik - Art' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Global_Statistic_Type As String
        Get
            ' The Type column header and the Offering and Order list items share Type in their
            ' names, but each reads a field of its own. Changing the header text leaves the item
            ' captions alone.
            Return Me._lsv_clm_Global_Statistic_Type
        End Get
        Set(value As String)
            Me._lsv_clm_Global_Statistic_Type = value
        End Set
    End Property

    ''' <summary>
    ''' The statistic type list items, Offering and Order, are Text objects and not strings.
    ''' Assigning a String here does not compile under Option Strict, and converting one is left to
    ''' whatever conversions Text itself defines.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Angebot' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_Offering As Text
        Get
            ' The Offering item caption is returned from its field. It is not built from the Type
            ' header or from any other property.
            Return Me._lsv_itm_Global_Statistic_Type_Offering
        End Get
        Set(value As Text)
            Me._lsv_itm_Global_Statistic_Type_Offering = value
        End Set
    End Property

    ''' <summary>
    ''' The Description for Order differs from the Offering one only in its last word. Keep the two
    ''' distinct so the property grid help tells the list items apart.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Item für 'Global - Statistik - Auswahl - Statistik-Typ - Auftrag' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_itm_Global_Statistic_Type_Order As Text
        Get
            Return Me._lsv_itm_Global_Statistic_Type_Order
        End Get
        Set(value As Text)
            ' This is the final setter in the class. Like every setter before it, it writes only
            ' its own field and returns nothing.
            Me._lsv_itm_Global_Statistic_Type_Order = value
        End Set
    End Property


#End Region

#End Region

End Class
