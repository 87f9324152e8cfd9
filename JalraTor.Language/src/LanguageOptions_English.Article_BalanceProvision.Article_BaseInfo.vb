' Supplies the English override of each caption and message setting for the article
' balance-provision and article base-info screens. Each setting is a property that reads and
' writes its own backing field and holds no other logic. Every property carries Category,
' Description and DesignerSerializationVisibility attributes, so a PropertyGrid or designer groups
' it under its screen name, shows the German help text, and serializes the contents of its value
' rather than only the reference. Each property overrides a LanguageOptions member, so code
' holding a LanguageOptions reference to an instance of this class gets these fields through
' virtual dispatch. No property depends on another, so they may be read or set in any order, and
' no setter validates the value it keeps.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Article_BalanceProvision"

    ' *** Beschriftung der Textfelder innerhalb 'Artikel - Abgleich-Provision'


    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 3' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgencyProvision3 As Text
        Get
            ' Returns the field exactly as it stands, with no fallback: before any assignment the
            ' caller gets the field's initial value, and afterwards whatever was last assigned,
            ' Nothing included.
            Return Me._txt_Article_BalanceProvision_AgencyProvision3
        End Get
        Set(Value As Text)
            ' The setter raises no event and calls nothing else, so a consumer that already read
            ' the previous caption is not told of the change and must read the property again to
            ' see the new one.
            Me._txt_Article_BalanceProvision_AgencyProvision3 = Value
        End Set
    End Property

    ''' <summary>
    ''' The Category string must match the other balance-provision entries character for character,
    ''' because a PropertyGrid in categorized view puts every property with the same string under
    ''' one heading; a changed spelling would open a separate heading.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 3' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgentProvision3 As Text
        Get
            ' Each caption has its own backing field, so setting the agent caption for index 3
            ' leaves the agency caption for index 3, and every other index, as it was.
            Return Me._txt_Article_BalanceProvision_AgentProvision3
        End Get
        Set(Value As Text)
            ' Writing the same value twice simply overwrites the field again; there is no equality
            ' test to skip the write and nothing else observes it.
            Me._txt_Article_BalanceProvision_AgentProvision3 = Value
        End Set
    End Property

    ''' <summary>
    ''' From index 4 on, the properties of one index follow in the order Allowance, AgencyProvision,
    ''' AgentProvision, so index 4 runs Allowance4, AgencyProvision4, AgentProvision4 and index 5
    ''' then opens with Allowance5; index 3 here begins at AgencyProvision3.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 4' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_Allowance4 As Text
        Get
            Return Me._txt_Article_BalanceProvision_Allowance4
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_Allowance4 = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description string is only the help text a PropertyGrid shows for the selected entry; it
    ''' is neither the caption nor read by the getter or setter, so editing it changes no runtime
    ''' value.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 4' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgencyProvision4 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgencyProvision4
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgencyProvision4 = Value
        End Set
    End Property

    ''' <summary>
    ''' Overrides compiles only while LanguageOptions declares a member with the same name and type
    ''' as Overridable or MustOverride, so renaming or retyping this property means changing the
    ''' base declaration in step.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 4' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgentProvision4 As Text
        Get
            ' Callers typed as LanguageOptions reach this getter through virtual dispatch, so the
            ' field read is the one on this English instance even though the call names the base
            ' member.
            Return Me._txt_Article_BalanceProvision_AgentProvision4
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgentProvision4 = Value
        End Set
    End Property

    ''' <summary>
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write out the
    ''' members of the object this getter returns instead of a plain assignment of the property, so
    ''' what gets saved depends on the object the getter hands back.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 5' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_Allowance5 As Text
        Get
            Return Me._txt_Article_BalanceProvision_Allowance5
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_Allowance5 = Value
        End Set
    End Property

    ''' <summary>
    ''' In the grid's alphabetical view entries sort by name, not by declaration order or numeric
    ''' index: txt_Article_BalanceProvision_AgencyProvision10 comes before AgencyProvision3, because
    ''' after the shared prefix the character 1 sorts before 3.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 5' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgencyProvision5 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgencyProvision5
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgencyProvision5 = Value
        End Set
    End Property

    ''' <summary>
    ''' The Allowance, AgencyProvision and AgentProvision properties of one index are independent;
    ''' nothing here requires them to be set together, so an index can have one caption assigned
    ''' while the others keep their initial values.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 5' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgentProvision5 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgentProvision5
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgentProvision5 = Value
        End Set
    End Property

    ''' <summary>
    ''' Code binds to the property name, not to the Description text, so a caller that reads
    ''' txt_Article_BalanceProvision_Allowance6 gets this field whatever the help text above it
    ''' says.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 6' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_Allowance6 As Text
        Get
            Return Me._txt_Article_BalanceProvision_Allowance6
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_Allowance6 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 6' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgencyProvision6 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgencyProvision6
        End Get
        Set(Value As Text)
            ' Assignment stores the value it is given without checking it for Nothing or an empty
            ' caption, so whatever reaches this setter is what later readers of AgencyProvision6
            ' receive.
            Me._txt_Article_BalanceProvision_AgencyProvision6 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 6' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgentProvision6 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgentProvision6
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgentProvision6 = Value
        End Set
    End Property

    ''' <summary>
    ''' Even in categorized view the grid sorts the entries under each heading by name by default,
    ''' so the declaration order of these index groups does not decide where they appear on screen.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 7' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_Allowance7 As Text
        Get
            Return Me._txt_Article_BalanceProvision_Allowance7
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_Allowance7 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 7' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgencyProvision7 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgencyProvision7
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgencyProvision7 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 7' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgentProvision7 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgentProvision7
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgentProvision7 = Value
        End Set
    End Property

    ''' <summary>
    ''' Both accessors are public, so any code holding the options object can replace the index 8
    ''' allowance caption at run time, not only the designer.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 8' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_Allowance8 As Text
        Get
            Return Me._txt_Article_BalanceProvision_Allowance8
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_Allowance8 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 8' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgencyProvision8 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgencyProvision8
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgencyProvision8 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 8' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgentProvision8 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgentProvision8
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgentProvision8 = Value
        End Set
    End Property

    ''' <summary>
    ''' Reading a caption only returns a field and has no side effect, so callers may read it each
    ''' time they build the screen without caching it.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 9' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_Allowance9 As Text
        Get
            Return Me._txt_Article_BalanceProvision_Allowance9
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_Allowance9 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 9' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgencyProvision9 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgencyProvision9
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgencyProvision9 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 9' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgentProvision9 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgentProvision9
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgentProvision9 = Value
        End Set
    End Property

    ''' <summary>
    ''' Index 10 is the highest in this file, so AgencyProvision and AgentProvision span 3 to 10
    ''' here and Allowance spans 4 to 10, giving eight, eight and seven properties.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 10' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_Allowance10 As Text
        Get
            Return Me._txt_Article_BalanceProvision_Allowance10
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_Allowance10 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 10' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgencyProvision10 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgencyProvision10
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgencyProvision10 = Value
        End Set
    End Property

    ''' <summary>
    ''' This is the last caption of the Article_BalanceProvision group; the message property below
    ''' shares the category, so the grid lists both kinds under one heading, with the msg_ entry
    ''' ahead of every txt_ entry in alphabetical order.
    ''' </summary>
    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 10' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_BalanceProvision_AgentProvision10 As Text
        Get
            Return Me._txt_Article_BalanceProvision_AgentProvision10
        End Get
        Set(Value As Text)
            Me._txt_Article_BalanceProvision_AgentProvision10 = Value
        End Set
    End Property


    ' *** Mitteilung an den User ***

    <System.ComponentModel.Category("Article_BalanceProvision"),
        System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Abgleich-Provision - Löschen der Abgleich-Provision(en)' ein." & vbCrLf &
        "Platzhalter #return# - für Umbruch"),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_BalanceProvision_Delete As String
        Get
            ' Returns the question text verbatim; the #return# marker named in the description
            ' stays in the string, because this getter does not turn it into a line break.
            Return Me._msg_Article_BalanceProvision_Delete
        End Get
        Set(Value As String)
            ' The question is stored as a plain String, unlike the Text captions above, so any
            ' replacement of #return# has to happen after the value is read; a value with no
            ' marker gives that replacement nothing to split.
            Me._msg_Article_BalanceProvision_Delete = Value
        End Set
    End Property

#End Region

#Region "Article_BaseInfo"

    ''' <summary>
    ''' The category switches to Article_BaseInfo here, so from this button on every entry appears
    ''' under a heading separate from the balance-provision ones; this is also the only property in
    ''' this file typed as TextType, so only a TextType value can be assigned to it.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - E.K.-Information' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_BaseInfo As TextType
        Get
            ' Returns the button's TextType value from its own field, which no lbl_ caption of the
            ' same screen shares.
            Return Me._btn_Article_BaseInfo
        End Get
        Set(Value As TextType)
            Me._btn_Article_BaseInfo = Value
        End Set
    End Property


    ' *** Beschriftung der Labels innerhalb der 'Artikel - Basis-Information'

    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Überschrift' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_Headline As Text
        Get
            ' The headline caption is kept apart from the button caption above, so setting one
            ' leaves the other unchanged even though both belong to the same screen.
            Return Me._lbl_Article_BaseInfo_Headline
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' In alphabetical view btn_Article_BaseInfo precedes every lbl_ entry, and
    ''' lbl_Article_BaseInfo_CostPrice precedes lbl_Article_BaseInfo_Headline and NetPrice, so the
    ''' grid shows these entries in a different order from this listing.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Netto-Preis' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_NetPrice As Text
        Get
            Return Me._lbl_Article_BaseInfo_NetPrice
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_NetPrice = Value
        End Set
    End Property

    ''' <summary>
    ''' The cost-price caption and the net-price caption above are separate fields; giving one a
    ''' value does not fill in the other.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Einstand-Preis' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_CostPrice As Text
        Get
            Return Me._lbl_Article_BaseInfo_CostPrice
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_CostPrice = Value
        End Set
    End Property

    ''' <summary>
    ''' Unit, LotPerUnit, WeightPerUnit and VolumePerUnit are four separate fields, so a caption set
    ''' for one is never reused for another.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Verpackungseinheit' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_Unit As Text
        Get
            Return Me._lbl_Article_BaseInfo_Unit
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_Unit = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Menge per Verpackungseinheit' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_LotPerUnit As Text
        Get
            Return Me._lbl_Article_BaseInfo_LotPerUnit
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_LotPerUnit = Value
        End Set
    End Property

    ''' <summary>
    ''' Whatever the help text says, this property reads and writes only the WeightPerUnit field,
    ''' which is distinct from the LotPerUnit field above.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Menge per Verpackungseinheit' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_WeightPerUnit As Text
        Get
            Return Me._lbl_Article_BaseInfo_WeightPerUnit
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_WeightPerUnit = Value
        End Set
    End Property

    ''' <summary>
    ''' The per-article weight caption is independent of the per-unit one, so a screen that shows
    ''' both needs both assigned.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Menge per Artikel' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_WeightPerArticle As Text
        Get
            Return Me._lbl_Article_BaseInfo_WeightPerArticle
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_WeightPerArticle = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Volumen per Verpackungseinheit' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_VolumePerUnit As Text
        Get
            Return Me._lbl_Article_BaseInfo_VolumePerUnit
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_VolumePerUnit = Value
        End Set
    End Property

    ''' <summary>
    ''' VolumePerArticle pairs with VolumePerUnit in the same way the weight captions pair, each
    ''' with its own field and no value copied between them.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Volumen per Artikel' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_VolumePerArticle As Text
        Get
            Return Me._lbl_Article_BaseInfo_VolumePerArticle
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_VolumePerArticle = Value
        End Set
    End Property

    ''' <summary>
    ''' All three measures named in the description share this single Text caption, so one
    ''' assignment changes the wording shown for the whole dimensions entry.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Abmaße des Artikels in Länge / Breite / Höhe' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_Dimensions As Text
        Get
            Return Me._lbl_Article_BaseInfo_Dimensions
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_Dimensions = Value
        End Set
    End Property

    ''' <summary>
    ''' The price-unit caption is a separate field from lbl_Article_BaseInfo_Unit, so changing the
    ''' packaging-unit wording leaves this one untouched.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Preis-Einheit' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_PriceUnit As Text
        Get
            Return Me._lbl_Article_BaseInfo_PriceUnit
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_PriceUnit = Value
        End Set
    End Property

    ''' <summary>
    ''' The covering-box info caption and the covering-box weight caption below are set
    ''' independently, with no default derived from one to the other.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Umkarton-Info' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_InfoCoveringBox As Text
        Get
            Return Me._lbl_Article_BaseInfo_InfoCoveringBox
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_InfoCoveringBox = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Umkarton-Gewicht' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_WeightCoveringBox As Text
        Get
            Return Me._lbl_Article_BaseInfo_WeightCoveringBox
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_WeightCoveringBox = Value
        End Set
    End Property

    ''' <summary>
    ''' The inner-package info captions are numbered 1 to 3 and each number has a weight counterpart
    ''' further down, such as InfoInnerPackages1 with WeightInnerPackages1; matching numbers still
    ''' use separate fields.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 1' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_InfoInnerPackages1 As Text
        Get
            Return Me._lbl_Article_BaseInfo_InfoInnerPackages1
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_InfoInnerPackages1 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 2' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_InfoInnerPackages2 As Text
        Get
            Return Me._lbl_Article_BaseInfo_InfoInnerPackages2
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_InfoInnerPackages2 = Value
        End Set
    End Property

    ''' <summary>
    ''' Index 3 is the highest inner-package number here, so the info captions form three properties
    ''' and the weight captions below form another three.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Info zur Innen-Verpackung 3' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_InfoInnerPackages3 As Text
        Get
            Return Me._lbl_Article_BaseInfo_InfoInnerPackages3
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_InfoInnerPackages3 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 1' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_WeightInnerPackages1 As Text
        Get
            Return Me._lbl_Article_BaseInfo_WeightInnerPackages1
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_WeightInnerPackages1 = Value
        End Set
    End Property

    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 2' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_WeightInnerPackages2 As Text
        Get
            Return Me._lbl_Article_BaseInfo_WeightInnerPackages2
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_WeightInnerPackages2 = Value
        End Set
    End Property

    ''' <summary>
    ''' Like the other inner-package weights, index 3 is read and written only through its own
    ''' field, so setting WeightInnerPackages3 leaves InfoInnerPackages3 as it was.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Gewicht per Innen-Verpackung 3' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_WeightInnerPackages3 As Text
        Get
            Return Me._lbl_Article_BaseInfo_WeightInnerPackages3
        End Get
        Set(Value As Text)
            Me._lbl_Article_BaseInfo_WeightInnerPackages3 = Value
        End Set
    End Property

    ''' <summary>
    ''' PackageCode closes the Article_BaseInfo group; in alphabetical order it falls between
    ''' lbl_Article_BaseInfo_NetPrice and lbl_Article_BaseInfo_PriceUnit, because P follows N and
    ''' the a in Package sorts before the r in Price.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K.-Information - Verpackungs-Code' ein."),
        System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_BaseInfo_PackageCode As Text
        Get
            Return Me._lbl_Article_BaseInfo_PackageCode
        End Get
        Set(Value As Text)
            ' As with every setter in this file, the new caption replaces the old one at once,
            ' with no notification and no check of the value.
            Me._lbl_Article_BaseInfo_PackageCode = Value
        End Set
    End Property

#End Region

End Class
