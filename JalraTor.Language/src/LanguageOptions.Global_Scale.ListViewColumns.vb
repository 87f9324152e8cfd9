' Holds editable caption texts for list view columns and one label, each kept in its own field and
' exposed through a plain get/set property with no logic of its own. The column captions are
' grouped by kind (gross price, discount, agency commission, and commission for agent 1 and agent
' 2) and by a scale number up to 10, and the attributes list them in a PropertyGrid under
' Global_Scale with a German description for each. The last property holds a Text value instead of
' a String and is listed under Global_MailAdjustment. No property reads or writes another
' property's field, so the properties share no state and need no particular order of calls. Every
' property is Overridable, so a derived class may supply captions without using these fields.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Global - Staffel"

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale8_PriceGross-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale8_PriceGross-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 8' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale8_PriceGross() As String
        Get
            ' Returns the stored caption unchanged; the getter does no lookup, fallback or
            ' formatting, so a caption that was never assigned comes back as whatever the field
            ' currently holds.
            Return _lsv_clm_Global_Scale8_PriceGross
        End Get
        Set(ByVal value As String)
            ' Stores the caller's value as is, with no check for Nothing or length and no change
            ' event, so any code that already read the caption keeps the old text until it reads
            ' the property again.
            _lsv_clm_Global_Scale8_PriceGross = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale9_PriceGross-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale9_PriceGross-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 9' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale9_PriceGross() As String
        Get
            ' Scale 9 has its own field, separate from scales 8 and 10, and reading here never
            ' falls back to a neighbouring scale's caption when this one is unset.
            Return _lsv_clm_Global_Scale9_PriceGross
        End Get
        Set(ByVal value As String)
            ' Last write wins: two assignments in a row leave only the second text, and nothing
            ' here locks the field against writes from other threads.
            _lsv_clm_Global_Scale9_PriceGross = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale10_PriceGross-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale10_PriceGross-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 10' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale10_PriceGross() As String
        Get
            ' Scale 10 is the highest scale number used in this region; the getter is a direct
            ' field read with no side effects, so calling it repeatedly costs only that read.
            Return _lsv_clm_Global_Scale10_PriceGross
        End Get
        Set(ByVal value As String)
            ' Because the property is Overridable, a derived class may replace this setter, and
            ' then this assignment runs only if the override calls MyBase.
            _lsv_clm_Global_Scale10_PriceGross = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale1_Allowance-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale1_Allowance-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Rabatt - Staffel 1' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale1_Allowance() As String
        Get
            ' The discount captions start again at scale 1; each discount scale has its own field,
            ' independent of the gross-price captions above, so setting one never changes the
            ' other.
            Return _lsv_clm_Global_Scale1_Allowance
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing is accepted and stored, and no default is substituted, so code
            ' that builds a column header from this value has to handle Nothing itself.
            _lsv_clm_Global_Scale1_Allowance = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale2_Allowance-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale2_Allowance-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Rabatt - Staffel 2' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale2_Allowance() As String
        Get
            ' The Category attribute makes a PropertyGrid list this caption under Global_Scale
            ' together with the price and commission captions, and the Description text is shown
            ' when the entry is selected.
            Return _lsv_clm_Global_Scale2_Allowance
        End Get
        Set(ByVal value As String)
            ' Strings are immutable, so storing the reference is enough: changes made elsewhere
            ' cannot alter the caption kept here without another assignment through this setter.
            _lsv_clm_Global_Scale2_Allowance = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale3_Allowance-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale3_Allowance-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Rabatt - Staffel 3' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale3_Allowance() As String
        Get
            ' The getter does not trim, translate or otherwise adjust the stored text, so any such
            ' work has to happen before the assignment or in an override.
            Return _lsv_clm_Global_Scale3_Allowance
        End Get
        Set(ByVal value As String)
            ' No validation keeps the caption short or unique, so two scales can end up with
            ' identical headers, for example when scale 3 and scale 4 are both set to the same
            ' text.
            _lsv_clm_Global_Scale3_Allowance = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale4_Allowance-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale4_Allowance-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Rabatt - Staffel 4' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale4_Allowance() As String
        Get
            ' With DesignerSerializationVisibility.Content, the designer's code serializer looks
            ' at the object this getter returns and writes out its contents rather than a plain
            ' assignment of the property.
            Return _lsv_clm_Global_Scale4_Allowance
        End Get
        Set(ByVal value As String)
            ' Setting the same text again still writes the field; there is no equality check, and
            ' none is needed because no event or dependent value reacts to the change.
            _lsv_clm_Global_Scale4_Allowance = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale5_Allowance-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale5_Allowance-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Rabatt - Staffel 5' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale5_Allowance() As String
        Get
            ' Scale 5 lies in the middle of the ten discount scales; like every getter in this
            ' region it has no side effects, so these captions can be read in any order.
            Return _lsv_clm_Global_Scale5_Allowance
        End Get
        Set(ByVal value As String)
            ' Each setter in this region touches exactly one field and nothing else, so assigning
            ' captions in any order gives the same final state, e.g. scale 5 then scale 1, or
            ' scale 1 then scale 5.
            _lsv_clm_Global_Scale5_Allowance = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale6_Allowance-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale6_Allowance-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Rabatt - Staffel 6' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale6_Allowance() As String
        Get
            ' Reads the scale 6 discount caption; a derived class that overrides this getter can
            ' return a computed caption instead, and for such an instance this field may go
            ' unused.
            Return _lsv_clm_Global_Scale6_Allowance
        End Get
        Set(ByVal value As String)
            ' The value lives only in memory on this instance; the setter does not persist it
            ' anywhere, so a caption set at run time lasts only as long as the object does.
            _lsv_clm_Global_Scale6_Allowance = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale7_Allowance-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale7_Allowance-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Rabatt - Staffel 7' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale7_Allowance() As String
        Get
            ' Returns the scale 7 discount caption as last stored; the grid Description tells the
            ' user that this text labels the discount column for scale 7.
            Return _lsv_clm_Global_Scale7_Allowance
        End Get
        Set(ByVal value As String)
            ' No trimming happens on the way in, so leading or trailing spaces typed into the
            ' property grid are kept in the stored caption exactly as entered.
            _lsv_clm_Global_Scale7_Allowance = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale8_Allowance-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale8_Allowance-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Rabatt - Staffel 8' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale8_Allowance() As String
        Get
            ' Scale 8 discount uses the same scale number as the scale 8 gross-price caption above
            ' but not the same storage, because each kind of column has its own field per scale.
            Return _lsv_clm_Global_Scale8_Allowance
        End Get
        Set(ByVal value As String)
            ' Overwrites the scale 8 discount caption and drops the previous text without notice,
            ' so a caller that wants to restore it later must read and keep the old value first.
            _lsv_clm_Global_Scale8_Allowance = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale9_Allowance-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale9_Allowance-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Rabatt - Staffel 9' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale9_Allowance() As String
        Get
            ' A plain field read for scale 9 discount; nothing caches or transforms the value, so
            ' the result always matches the most recent assignment made through this property or
            ' directly to the field.
            Return _lsv_clm_Global_Scale9_Allowance
        End Get
        Set(ByVal value As String)
            ' Accepts any string, including one that repeats another scale's caption; the setter
            ' does not compare it with the other discount captions.
            _lsv_clm_Global_Scale9_Allowance = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale10_Allowance-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale10_Allowance-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Rabatt - Staffel 10' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale10_Allowance() As String
        Get
            ' Scale 10 closes the discount group; the getter neither clamps nor maps scale
            ' numbers, so scale 10 is reached only through this property and never through an
            ' index.
            Return _lsv_clm_Global_Scale10_Allowance
        End Get
        Set(ByVal value As String)
            ' Stores the scale 10 discount caption; because no event is raised, a grid or list
            ' showing the old caption is not refreshed by this assignment alone.
            _lsv_clm_Global_Scale10_Allowance = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale1_ProvisionAgency-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale1_ProvisionAgency-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 1' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale1_ProvisionAgency() As String
        Get
            ' The agency commission captions form the third group in this region, again numbered
            ' from scale 1 to scale 10, each backed by its own field.
            Return _lsv_clm_Global_Scale1_ProvisionAgency
        End Get
        Set(ByVal value As String)
            ' Stores the scale 1 agency commission caption directly; the value is not checked
            ' against the discount or price captions, so the groups can be edited independently.
            _lsv_clm_Global_Scale1_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale2_ProvisionAgency-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale2_ProvisionAgency-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 2' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale2_ProvisionAgency() As String
        Get
            ' Returns the scale 2 agency commission caption unchanged, without falling back to the
            ' scale 1 caption when this one has not been set.
            Return _lsv_clm_Global_Scale2_ProvisionAgency
        End Get
        Set(ByVal value As String)
            ' The assignment replaces the reference held for scale 2 agency commission and has no
            ' effect on any other property of this instance.
            _lsv_clm_Global_Scale2_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale3_ProvisionAgency-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale3_ProvisionAgency-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 3' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale3_ProvisionAgency() As String
        Get
            ' Reading this property has no side effects, so a property grid can call it as often
            ' as it repaints without changing state.
            Return _lsv_clm_Global_Scale3_ProvisionAgency
        End Get
        Set(ByVal value As String)
            ' Like the other setters here, this one does not raise a property-changed
            ' notification; callers that need one must raise it themselves after the assignment.
            _lsv_clm_Global_Scale3_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale4_ProvisionAgency-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale4_ProvisionAgency-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 4' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale4_ProvisionAgency() As String
        Get
            ' Returns the scale 4 agency commission caption; an override in a derived class can
            ' change what is returned without touching this field.
            Return _lsv_clm_Global_Scale4_ProvisionAgency
        End Get
        Set(ByVal value As String)
            ' Passing Nothing stores Nothing for scale 4 agency commission; the getter then
            ' returns Nothing, and code that builds a header from it must handle that.
            _lsv_clm_Global_Scale4_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale5_ProvisionAgency-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale5_ProvisionAgency-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 5' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale5_ProvisionAgency() As String
        Get
            ' Scale 5 agency commission is read straight from its field, so the value seen here is
            ' exactly what the last call to the setter stored.
            Return _lsv_clm_Global_Scale5_ProvisionAgency
        End Get
        Set(ByVal value As String)
            ' No length limit is enforced, so a long caption is stored in full; any shortening for
            ' a narrow column has to happen where the column is drawn.
            _lsv_clm_Global_Scale5_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale6_ProvisionAgency-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale6_ProvisionAgency-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 6' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale6_ProvisionAgency() As String
        Get
            ' Returns the scale 6 agency commission caption; the Global_Scale category keeps it
            ' next to the other scale captions in a property grid.
            Return _lsv_clm_Global_Scale6_ProvisionAgency
        End Get
        Set(ByVal value As String)
            ' Stores the scale 6 agency commission caption with no side effects, so calling the
            ' setter during construction or later behaves the same way.
            _lsv_clm_Global_Scale6_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale7_ProvisionAgency-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale7_ProvisionAgency-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 7' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale7_ProvisionAgency() As String
        Get
            ' A direct read of the scale 7 agency commission field, with no lock, which is enough
            ' as long as writes do not race with reads from other threads.
            Return _lsv_clm_Global_Scale7_ProvisionAgency
        End Get
        Set(ByVal value As String)
            ' Replaces the scale 7 agency commission caption; the old string is simply no longer
            ' referenced from this property.
            _lsv_clm_Global_Scale7_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale8_ProvisionAgency-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale8_ProvisionAgency-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 8' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale8_ProvisionAgency() As String
        Get
            ' Returns the scale 8 agency commission caption; it is separate from the scale 8
            ' discount and gross-price captions even though all three share the scale number 8.
            Return _lsv_clm_Global_Scale8_ProvisionAgency
        End Get
        Set(ByVal value As String)
            ' Stores the scale 8 agency commission caption; since every setter here writes only
            ' its own field, this can be done at any point without resetting other captions.
            _lsv_clm_Global_Scale8_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale9_ProvisionAgency-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale9_ProvisionAgency-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 9' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale9_ProvisionAgency() As String
        Get
            ' Returns the scale 9 agency commission caption as stored, without trimming or a
            ' default text.
            Return _lsv_clm_Global_Scale9_ProvisionAgency
        End Get
        Set(ByVal value As String)
            ' The setter writes the field unconditionally, so assigning the current value again is
            ' harmless and leaves the state unchanged.
            _lsv_clm_Global_Scale9_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale10_ProvisionAgency-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale10_ProvisionAgency-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Agentur - Staffel 10' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale10_ProvisionAgency() As String
        Get
            ' Scale 10 is the last agency commission caption; nothing here iterates over the
            ' scales, so each one must be read through its own property.
            Return _lsv_clm_Global_Scale10_ProvisionAgency
        End Get
        Set(ByVal value As String)
            ' Stores the scale 10 agency commission caption; a derived class that overrides the
            ' property may bypass this field entirely.
            _lsv_clm_Global_Scale10_ProvisionAgency = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale1_ProvisionAgent1-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale1_ProvisionAgent1-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 1' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale1_ProvisionAgent1() As String
        Get
            ' The fourth group, commission for agent 1, begins here at scale 1 and follows the
            ' same one-field-per-scale pattern as the groups above.
            Return _lsv_clm_Global_Scale1_ProvisionAgent1
        End Get
        Set(ByVal value As String)
            ' Accepts the scale 1 agent 1 caption without checks; the agent 1 and agent 2 groups
            ' use separate fields, so equal scale numbers never overwrite each other.
            _lsv_clm_Global_Scale1_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale2_ProvisionAgent1-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale2_ProvisionAgent1-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 2' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale2_ProvisionAgent1() As String
        Get
            ' Returns the scale 2 agent 1 caption; the getter is side-effect free and returns the
            ' same value until the next assignment.
            Return _lsv_clm_Global_Scale2_ProvisionAgent1
        End Get
        Set(ByVal value As String)
            ' Stores the scale 2 agent 1 caption, overwriting the old value with no event,
            ' validation or copy step.
            _lsv_clm_Global_Scale2_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale3_ProvisionAgent1-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale3_ProvisionAgent1-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 3' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale3_ProvisionAgent1() As String
        Get
            ' Returns the stored scale 3 agent 1 caption, with no fallback to scale 2 or to the
            ' agency caption of the same scale.
            Return _lsv_clm_Global_Scale3_ProvisionAgent1
        End Get
        Set(ByVal value As String)
            ' Writes only the scale 3 agent 1 field, so it cannot disturb any price, discount or
            ' agency caption.
            _lsv_clm_Global_Scale3_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale4_ProvisionAgent1-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale4_ProvisionAgent1-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 4' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale4_ProvisionAgent1() As String
        Get
            ' The scale 4 agent 1 caption is read directly;
            ' DesignerSerializationVisibility.Content on the property affects only how a designer
            ' writes it out, not this getter.
            Return _lsv_clm_Global_Scale4_ProvisionAgent1
        End Get
        Set(ByVal value As String)
            ' Stores the scale 4 agent 1 caption; spaces or line breaks in the value are kept
            ' exactly as given.
            _lsv_clm_Global_Scale4_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale5_ProvisionAgent1-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale5_ProvisionAgent1-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 5' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale5_ProvisionAgent1() As String
        Get
            ' Returns the scale 5 agent 1 caption unchanged, which makes the getter trivial to
            ' override when a derived class wants different text.
            Return _lsv_clm_Global_Scale5_ProvisionAgent1
        End Get
        Set(ByVal value As String)
            ' Assigns the scale 5 agent 1 caption; repeated calls simply replace the previous
            ' text, and only the last one counts.
            _lsv_clm_Global_Scale5_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale6_ProvisionAgent1-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale6_ProvisionAgent1-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 6' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale6_ProvisionAgent1() As String
        Get
            ' Returns the scale 6 agent 1 caption; reading it before any assignment yields the
            ' field's current content without an error.
            Return _lsv_clm_Global_Scale6_ProvisionAgent1
        End Get
        Set(ByVal value As String)
            ' Stores the scale 6 agent 1 caption, without locking and without notifying listeners.
            _lsv_clm_Global_Scale6_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale7_ProvisionAgent1-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale7_ProvisionAgent1-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 7' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale7_ProvisionAgent1() As String
        Get
            ' Returns the scale 7 agent 1 caption; the Description attribute shows the German hint
            ' for this column in a property grid.
            Return _lsv_clm_Global_Scale7_ProvisionAgent1
        End Get
        Set(ByVal value As String)
            ' Stores the scale 7 agent 1 caption; no comparison with other captions keeps headers
            ' distinct.
            _lsv_clm_Global_Scale7_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale8_ProvisionAgent1-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale8_ProvisionAgent1-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 8' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale8_ProvisionAgent1() As String
        Get
            ' Returns the scale 8 agent 1 caption as last assigned, independent of the scale 8
            ' captions in the other groups.
            Return _lsv_clm_Global_Scale8_ProvisionAgent1
        End Get
        Set(ByVal value As String)
            ' Writes the scale 8 agent 1 caption and nothing else, so its position in any sequence
            ' of caption assignments does not matter.
            _lsv_clm_Global_Scale8_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale9_ProvisionAgent1-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale9_ProvisionAgent1-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 9' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale9_ProvisionAgent1() As String
        Get
            ' Returns the scale 9 agent 1 caption through a plain field read.
            Return _lsv_clm_Global_Scale9_ProvisionAgent1
        End Get
        Set(ByVal value As String)
            ' Stores the scale 9 agent 1 caption; Nothing is accepted and then returned by the
            ' getter as is.
            _lsv_clm_Global_Scale9_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale10_ProvisionAgent1-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale10_ProvisionAgent1-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 1 - Staffel 10' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale10_ProvisionAgent1() As String
        Get
            ' Scale 10 closes the agent 1 group; like the other groups it has exactly ten scale
            ' captions in this region, numbered 1 to 10.
            Return _lsv_clm_Global_Scale10_ProvisionAgent1
        End Get
        Set(ByVal value As String)
            ' Stores the scale 10 agent 1 caption; the setter can be overridden because the
            ' property is Overridable.
            _lsv_clm_Global_Scale10_ProvisionAgent1 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale1_ProvisionAgent2-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale1_ProvisionAgent2-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 1' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale1_ProvisionAgent2() As String
        Get
            ' The fifth group, commission for agent 2, starts here at scale 1 with its own fields,
            ' separate from the agent 1 group above.
            Return _lsv_clm_Global_Scale1_ProvisionAgent2
        End Get
        Set(ByVal value As String)
            ' Stores the scale 1 agent 2 caption; setting it leaves the scale 1 agent 1 caption as
            ' it was.
            _lsv_clm_Global_Scale1_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale2_ProvisionAgent2-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale2_ProvisionAgent2-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 2' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale2_ProvisionAgent2() As String
        Get
            ' Returns the scale 2 agent 2 caption unchanged and without side effects.
            Return _lsv_clm_Global_Scale2_ProvisionAgent2
        End Get
        Set(ByVal value As String)
            ' Stores the scale 2 agent 2 caption with no validation, so an empty or repeated
            ' header text is accepted.
            _lsv_clm_Global_Scale2_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale3_ProvisionAgent2-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale3_ProvisionAgent2-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 3' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale3_ProvisionAgent2() As String
        Get
            ' Returns the scale 3 agent 2 caption from its own field.
            Return _lsv_clm_Global_Scale3_ProvisionAgent2
        End Get
        Set(ByVal value As String)
            ' Overwrites the scale 3 agent 2 caption; the previous text is not kept anywhere by
            ' this class.
            _lsv_clm_Global_Scale3_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale4_ProvisionAgent2-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale4_ProvisionAgent2-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 4' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale4_ProvisionAgent2() As String
        Get
            ' Returns the scale 4 agent 2 caption; no index-based access exists here, so callers
            ' address each scale by its property name.
            Return _lsv_clm_Global_Scale4_ProvisionAgent2
        End Get
        Set(ByVal value As String)
            ' Stores the scale 4 agent 2 caption; the write has no effect on other captions or on
            ' any list view directly.
            _lsv_clm_Global_Scale4_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale5_ProvisionAgent2-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale5_ProvisionAgent2-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 5' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale5_ProvisionAgent2() As String
        Get
            ' Returns the scale 5 agent 2 caption as last stored.
            Return _lsv_clm_Global_Scale5_ProvisionAgent2
        End Get
        Set(ByVal value As String)
            ' Stores the scale 5 agent 2 caption without raising an event, so listeners are not
            ' informed of the change.
            _lsv_clm_Global_Scale5_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale6_ProvisionAgent2-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale6_ProvisionAgent2-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 6' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale6_ProvisionAgent2() As String
        Get
            ' Returns the scale 6 agent 2 caption; a derived class may override the getter to
            ' supply the text in another way.
            Return _lsv_clm_Global_Scale6_ProvisionAgent2
        End Get
        Set(ByVal value As String)
            ' Stores the scale 6 agent 2 caption exactly as passed in.
            _lsv_clm_Global_Scale6_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale7_ProvisionAgent2-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale7_ProvisionAgent2-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 7' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale7_ProvisionAgent2() As String
        Get
            ' Returns the scale 7 agent 2 caption through a direct field read with no locking.
            Return _lsv_clm_Global_Scale7_ProvisionAgent2
        End Get
        Set(ByVal value As String)
            ' Stores the scale 7 agent 2 caption; concurrent writers are not coordinated, and the
            ' last write wins.
            _lsv_clm_Global_Scale7_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale8_ProvisionAgent2-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale8_ProvisionAgent2-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 8' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale8_ProvisionAgent2() As String
        Get
            ' Returns the scale 8 agent 2 caption, separate from scale 8 in every other group.
            Return _lsv_clm_Global_Scale8_ProvisionAgent2
        End Get
        Set(ByVal value As String)
            ' Stores the scale 8 agent 2 caption; no trimming or length check is applied.
            _lsv_clm_Global_Scale8_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale9_ProvisionAgent2-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale9_ProvisionAgent2-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 9' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale9_ProvisionAgent2() As String
        Get
            ' Returns the scale 9 agent 2 caption unchanged.
            Return _lsv_clm_Global_Scale9_ProvisionAgent2
        End Get
        Set(ByVal value As String)
            ' Stores the scale 9 agent 2 caption, replacing the earlier value outright.
            _lsv_clm_Global_Scale9_ProvisionAgent2 = value
        End Set
    End Property

    ''' <summary>
    ''' Ruft den lsv_clm_Global_Scale10_ProvisionAgent2-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lsv_clm_Global_Scale10_ProvisionAgent2-Text als <see cref="String"/>.</returns>
    <System.ComponentModel.Category("Global_Scale"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Provision Vertreter 2 - Staffel 10' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Global_Scale10_ProvisionAgent2() As String
        Get
            ' Scale 10 is the last agent 2 caption and the last column caption in the Global_Scale
            ' category of this class.
            Return _lsv_clm_Global_Scale10_ProvisionAgent2
        End Get
        Set(ByVal value As String)
            ' Stores the scale 10 agent 2 caption; like every setter in this region it writes
            ' exactly one field.
            _lsv_clm_Global_Scale10_ProvisionAgent2 = value
        End Set
    End Property

#End Region

#Region "Global - Mail-Einstellung"

    ''' <summary>
    ''' Ruft den lbl_Global_MailAdjustment_SmtpAccountActive-Text ab oder legt diesen fest.
    ''' </summary>
    ''' <returns>Den lbl_Global_MailAdjustment_SmtpAccountActive-Text als <see cref="Text"/>.</returns>
    <System.ComponentModel.Category("Global_MailAdjustment"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Mail-Einstellung - SMTP-Account aktiv' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_MailAdjustment_SmtpAccountActive() As Text
        Get
            ' Unlike the column captions above, this label property is typed Text rather than
            ' String, so callers get a Text value and must read it through that type.
            Return _lbl_Global_MailAdjustment_SmtpAccountActive
        End Get
        Set(ByVal value As Text)
            ' Stores the given Text value directly, without any check; the Global_MailAdjustment
            ' category lists this label apart from the Global_Scale column captions in a property
            ' grid.
            _lbl_Global_MailAdjustment_SmtpAccountActive = value
        End Set
    End Property

#End Region

End Class
