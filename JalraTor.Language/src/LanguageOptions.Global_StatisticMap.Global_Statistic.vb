Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Global"

#Region "Global_Map"

    ''' <summary>
    ''' Map display-type captions follow one fixed order per state: Landkreis, then Plz2 through
    ''' Plz5, and from Niedersachsen on a Basis entry comes first. A new state needs the same set in
    ''' the same order so the grid lists it like the others.
    ''' </summary>
    Public Overridable Property enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Landkreis As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Landkreis
        End Get
        Set(value As Text)
            ' The setter stores whatever it is given without any check. Assigning Nothing leaves
            ' the caption as Nothing, and every later read returns Nothing.
            _enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Landkreis = value
        End Set
    End Property

    ''' <summary>
    ''' This caption and every other map caption in this region carry no Category, Description or
    ''' DesignerSerializationVisibility attribute, unlike the Global_Statistic captions further
    ''' down, so a property grid files them under its default Misc category and the designer gives
    ''' them the default Visible serialization.
    ''' </summary>
    Public Overridable Property enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz2 As Text
        Get
            ' Because the property is Overridable, a derived language class may replace this
            ' getter; code inside LanguageOptions that must see such an override has to read the
            ' property, not the underscore field.
            Return _enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz2
        End Get
        Set(value As Text)
            ' Property and field differ only by the leading underscore; when a caption is copied
            ' from this block, both names must change, or two properties end up writing the same
            ' field and overwrite each other's text.
            _enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz2 = value
        End Set
    End Property

    ''' <summary>
    ''' Plz2 to Plz5 are four properties with four fields, so MecklenburgVorpommern holds five
    ''' display-type captions in all, with no Basis among them.
    ''' </summary>
    Public Overridable Property enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz3 As Text
        Get
            ' Reading Plz3 never looks at Plz2 or Landkreis, so a Plz3 caption that holds nothing
            ' is not filled in from a neighbouring level.
            Return _enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz3
        End Get
        Set(value As Text)
            ' The assignment raises no event and calls nothing else, so nothing in this setter
            ' tells an open screen that the caption changed.
            _enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz3 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz4 As Text
        Get
            ' The base getter is a single field read without side effects, so reading it
            ' repeatedly, for instance while a grid redraws, does no extra work.
            Return _enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz4
        End Get
        Set(value As Text)
            ' Writing Plz4 touches only its own field; filling all five MecklenburgVorpommern
            ' captions takes five separate assignments.
            _enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz4 = value
        End Set
    End Property

    ''' <summary>
    ''' Plz5 is the last of the five MecklenburgVorpommern captions; the next property opens the
    ''' six-caption Niedersachsen set.
    ''' </summary>
    Public Overridable Property enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz5 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz5
        End Get
        Set(value As Text)
            ' An override of this property in a derived class must supply both Get and Set,
            ' because VB requires an overriding property to keep the base property's read-write
            ' form.
            _enum_Global_StatisticMap_DisplayType_MecklenburgVorpommern_Plz5 = value
        End Set
    End Property

    ''' <summary>
    ''' Niedersachsen is the first state with a Basis entry, and it sits ahead of Landkreis. Each
    ''' state below repeats Basis, Landkreis, Plz2, Plz3, Plz4, Plz5.
    ''' </summary>
    Public Overridable Property enum_Global_StatisticMap_DisplayType_Niedersachsen_Basis As Text
        Get
            ' Basis is read like any other level; nothing here uses it as a default for a
            ' Landkreis or Plz caption that holds nothing.
            Return _enum_Global_StatisticMap_DisplayType_Niedersachsen_Basis
        End Get
        Set(value As Text)
            ' Assigning the Niedersachsen Basis caption copies nothing into the state's other five
            ' captions, so wording wanted there as well has to be set on each one.
            _enum_Global_StatisticMap_DisplayType_Niedersachsen_Basis = value
        End Set
    End Property

    ''' <summary>
    ''' The state sits between DisplayType_ and the level in each name, so a search for _Landkreis
    ''' in this region finds nine properties, one per state, while _Basis finds eight because
    ''' MecklenburgVorpommern has none.
    ''' </summary>
    Public Overridable Property enum_Global_StatisticMap_DisplayType_Niedersachsen_Landkreis As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Niedersachsen_Landkreis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Niedersachsen_Landkreis = value
        End Set
    End Property

    ''' <summary>
    ''' Plz2 through Plz5 appear for all nine states, so each of those four suffixes matches nine
    ''' properties here, giving 36 Plz captions in total.
    ''' </summary>
    Public Overridable Property enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz2 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz2
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz2 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz3 As Text
        Get
            ' When a caption shows the wrong wording, compare this Return with the property name:
            ' the field must carry the same state and level, here Niedersachsen and Plz3.
            Return _enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz3
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz3 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz4 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz4
        End Get
        Set(value As Text)
            ' These properties have no Implements clause, so none of them fulfils a member of
            ' iLanguage_KanBan by itself.
            _enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz4 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz5 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz5
        End Get
        Set(value As Text)
            ' After this setter the display-type captions number 11: five for
            ' MecklenburgVorpommern and six for Niedersachsen.
            _enum_Global_StatisticMap_DisplayType_Niedersachsen_Plz5 = value
        End Set
    End Property

    ''' <summary>
    ''' Each state's captions are independent of every other state's. Setting one state's Plz3
    ''' caption does not touch any other state's Plz3 caption.
    ''' </summary>
    Public Overridable Property enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Basis As Text
        Get
            ' The NordrheinWestfalen getters have the same shape as those above; a derived class
            ' can override any one of them without changing how the others are read.
            Return _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Basis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Basis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Landkreis As Text
        Get
            ' Renaming any of these public properties changes the class's public surface, so every
            ' caller that uses the old name has to change with it.
            Return _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Landkreis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Landkreis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz2 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz2
        End Get
        Set(value As Text)
            ' The stored value is whatever was last assigned; assigning the same caption twice
            ' leaves only the second value in the field.
            _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz2 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz3 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz3
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz3 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz4 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz4
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz4 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz5 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz5
        End Get
        Set(value As Text)
            ' NordrheinWestfalen's set ends here, bringing the display-type count to 17: 5 for
            ' MecklenburgVorpommern, then 6 and 6.
            _enum_Global_StatisticMap_DisplayType_NordrheinWestfalen_Plz5 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Basis As Text
        Get
            ' RheinlandPfalz opens the fourth state, again with Basis ahead of Landkreis and the
            ' four Plz levels.
            Return _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Basis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Basis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Landkreis As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Landkreis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Landkreis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz2 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz2
        End Get
        Set(value As Text)
            ' Only this field changes; the RheinlandPfalz Plz3, Plz4 and Plz5 captions keep their
            ' values when Plz2 is set.
            _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz2 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz3 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz3
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz3 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz4 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz4
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz4 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz5 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz5
        End Get
        Set(value As Text)
            ' With RheinlandPfalz Plz5 the running count of display-type captions reaches 23.
            _enum_Global_StatisticMap_DisplayType_RheinlandPfalz_Plz5 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Saarland_Basis As Text
        Get
            ' The Saarland Basis getter reads only the Saarland field, so clearing another state's
            ' Basis caption has no effect here.
            Return _enum_Global_StatisticMap_DisplayType_Saarland_Basis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Saarland_Basis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Saarland_Landkreis As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Saarland_Landkreis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Saarland_Landkreis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Saarland_Plz2 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Saarland_Plz2
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Saarland_Plz2 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Saarland_Plz3 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Saarland_Plz3
        End Get
        Set(value As Text)
            ' The Saarland Plz3 setter writes one field; the summary's fixed order is a convention
            ' of the declarations, and nothing in the setters checks it.
            _enum_Global_StatisticMap_DisplayType_Saarland_Plz3 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Saarland_Plz4 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Saarland_Plz4
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Saarland_Plz4 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Saarland_Plz5 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Saarland_Plz5
        End Get
        Set(value As Text)
            ' Saarland's set closes here at 29 display-type captions counted from the top of the
            ' region.
            _enum_Global_StatisticMap_DisplayType_Saarland_Plz5 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Sachsen_Basis As Text
        Get
            ' Searching for DisplayType_Sachsen without a trailing underscore also matches the six
            ' SachsenAnhalt captions, giving 12 hits instead of 6; searching for
            ' DisplayType_Sachsen_ finds only this state.
            Return _enum_Global_StatisticMap_DisplayType_Sachsen_Basis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Sachsen_Basis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Sachsen_Landkreis As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Sachsen_Landkreis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Sachsen_Landkreis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Sachsen_Plz2 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Sachsen_Plz2
        End Get
        Set(value As Text)
            ' Writing the Sachsen Plz2 caption leaves SachsenAnhalt_Plz2 untouched even though the
            ' names share the Sachsen prefix.
            _enum_Global_StatisticMap_DisplayType_Sachsen_Plz2 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Sachsen_Plz3 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Sachsen_Plz3
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Sachsen_Plz3 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Sachsen_Plz4 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Sachsen_Plz4
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Sachsen_Plz4 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Sachsen_Plz5 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Sachsen_Plz5
        End Get
        Set(value As Text)
            ' After Sachsen Plz5 the count stands at 35 display-type captions.
            _enum_Global_StatisticMap_DisplayType_Sachsen_Plz5 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Basis As Text
        Get
            ' SachsenAnhalt is written as one word in every property and field name, which is the
            ' spelling a search or a new caption has to use.
            Return _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Basis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Basis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Landkreis As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Landkreis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Landkreis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz2 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz2
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz2 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz3 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz3
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz3 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz4 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz4
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz4 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz5 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz5
        End Get
        Set(value As Text)
            ' With SachsenAnhalt done, the region holds 41 display-type captions.
            _enum_Global_StatisticMap_DisplayType_SachsenAnhalt_Plz5 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Basis As Text
        Get
            ' SchleswigHolstein follows the same six-caption pattern, Basis first, as each state
            ' from Niedersachsen on.
            Return _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Basis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Basis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Landkreis As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Landkreis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Landkreis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz2 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz2
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz2 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz3 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz3
        End Get
        Set(value As Text)
            ' The setter for this Plz3 caption stores the value with no conversion, so the Text
            ' given is the Text later read back.
            _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz3 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz4 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz4
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz4 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz5 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz5
        End Get
        Set(value As Text)
            ' SchleswigHolstein Plz5 brings the count to 47.
            _enum_Global_StatisticMap_DisplayType_SchleswigHolstein_Plz5 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Thueringen_Basis As Text
        Get
            ' The state is spelled Thueringen in these names, so a search using another spelling
            ' of the state will miss all six of its captions.
            Return _enum_Global_StatisticMap_DisplayType_Thueringen_Basis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Thueringen_Basis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Thueringen_Landkreis As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Thueringen_Landkreis
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Thueringen_Landkreis = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Thueringen_Plz2 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Thueringen_Plz2
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Thueringen_Plz2 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Thueringen_Plz3 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Thueringen_Plz3
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Thueringen_Plz3 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Thueringen_Plz4 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Thueringen_Plz4
        End Get
        Set(value As Text)
            _enum_Global_StatisticMap_DisplayType_Thueringen_Plz4 = value
        End Set
    End Property

    Public Overridable Property enum_Global_StatisticMap_DisplayType_Thueringen_Plz5 As Text
        Get
            Return _enum_Global_StatisticMap_DisplayType_Thueringen_Plz5
        End Get
        Set(value As Text)
            ' Thueringen Plz5 is the last display-type caption, making 53 in all: 5 for
            ' MecklenburgVorpommern plus 6 for each of the eight states after it.
            _enum_Global_StatisticMap_DisplayType_Thueringen_Plz5 = value
        End Set
    End Property

    ''' <summary>
    ''' The three button captions are declared as TextType, not Text. Code that fills captions by
    ''' their declared type has to handle these apart from the labels and display types around them.
    ''' </summary>
    Public Overridable Property btn_Global_StatisticMap_ChangeColor As TextType
        Get
            ' ChangeColor, ColorSettingsSave and ColorSettingsLoad are the three button captions
            ' here, and all three use TextType for both getter and setter.
            Return _btn_Global_StatisticMap_ChangeColor
        End Get
        Set(value As TextType)
            ' Only a TextType fits this setter; code that copies captions between properties has
            ' to match on the declared type, or it will try to hand a Text to a TextType property.
            _btn_Global_StatisticMap_ChangeColor = value
        End Set
    End Property

    ''' <summary>
    ''' Save and Load are separate captions, so changing one button's wording leaves the other as it
    ''' was.
    ''' </summary>
    Public Overridable Property btn_Global_StatisticMap_ColorSettingsSave As TextType
        Get
            Return _btn_Global_StatisticMap_ColorSettingsSave
        End Get
        Set(value As TextType)
            _btn_Global_StatisticMap_ColorSettingsSave = value
        End Set
    End Property

    Public Overridable Property btn_Global_StatisticMap_ColorSettingsLoad As TextType
        Get
            ' The Load getter reads its own field and never falls back to the Save caption when
            ' its own is empty.
            Return _btn_Global_StatisticMap_ColorSettingsLoad
        End Get
        Set(value As TextType)
            _btn_Global_StatisticMap_ColorSettingsLoad = value
        End Set
    End Property

    ''' <summary>
    ''' Label captions for the map screen come after the buttons. All are of type Text, like the
    ''' display-type captions.
    ''' </summary>
    Public Overridable Property lbl_Global_StatisticMap_DisplayType As Text
        Get
            ' This label has its own field, separate from the 53
            ' enum_Global_StatisticMap_DisplayType_ properties above, so setting it changes none
            ' of them.
            Return _lbl_Global_StatisticMap_DisplayType
        End Get
        Set(value As Text)
            _lbl_Global_StatisticMap_DisplayType = value
        End Set
    End Property

    Public Overridable Property lbl_Global_StatisticMap_ColorRange As Text
        Get
            Return _lbl_Global_StatisticMap_ColorRange
        End Get
        Set(value As Text)
            ' ColorRange is one of the two map labels without the DetailInfo prefix, next to
            ' DisplayType.
            _lbl_Global_StatisticMap_ColorRange = value
        End Set
    End Property

    ''' <summary>
    ''' The DetailInfo labels share the lbl_Global_StatisticMap_DetailInfo prefix. The grid sorts
    ''' alphabetically within a group by default, so a new detail label with this prefix appears
    ''' next to the others.
    ''' </summary>
    Public Overridable Property lbl_Global_StatisticMap_DetailInfo As Text
        Get
            ' The bare DetailInfo caption has its own field, separate from the eight DetailInfo_
            ' captions that follow it: Range, Value, ZIP, FederalState, DisplayName, DisplayDate,
            ' Customer and City.
            Return _lbl_Global_StatisticMap_DetailInfo
        End Get
        Set(value As Text)
            _lbl_Global_StatisticMap_DetailInfo = value
        End Set
    End Property

    Public Overridable Property lbl_Global_StatisticMap_DetailInfo_Range As Text
        Get
            Return _lbl_Global_StatisticMap_DetailInfo_Range
        End Get
        Set(value As Text)
            ' Setting the Range caption does not alter the bare DetailInfo caption, even though
            ' their names overlap up to the suffix.
            _lbl_Global_StatisticMap_DetailInfo_Range = value
        End Set
    End Property

    Public Overridable Property lbl_Global_StatisticMap_DetailInfo_Value As Text
        Get
            Return _lbl_Global_StatisticMap_DetailInfo_Value
        End Get
        Set(value As Text)
            _lbl_Global_StatisticMap_DetailInfo_Value = value
        End Set
    End Property

    Public Overridable Property lbl_Global_StatisticMap_DetailInfo_ZIP As Text
        Get
            Return _lbl_Global_StatisticMap_DetailInfo_ZIP
        End Get
        Set(value As Text)
            ' ZIP is written in upper case in both property and field, and any caller has to use
            ' that exact name.
            _lbl_Global_StatisticMap_DetailInfo_ZIP = value
        End Set
    End Property

    Public Overridable Property lbl_Global_StatisticMap_DetailInfo_FederalState As Text
        Get
            Return _lbl_Global_StatisticMap_DetailInfo_FederalState
        End Get
        Set(value As Text)
            _lbl_Global_StatisticMap_DetailInfo_FederalState = value
        End Set
    End Property

    Public Overridable Property lbl_Global_StatisticMap_DetailInfo_DisplayName As Text
        Get
            Return _lbl_Global_StatisticMap_DetailInfo_DisplayName
        End Get
        Set(value As Text)
            ' DisplayName and DisplayDate share a prefix but not a field; each holds its own Text.
            _lbl_Global_StatisticMap_DetailInfo_DisplayName = value
        End Set
    End Property

    Public Overridable Property lbl_Global_StatisticMap_DetailInfo_DisplayDate As Text
        Get
            Return _lbl_Global_StatisticMap_DetailInfo_DisplayDate
        End Get
        Set(value As Text)
            _lbl_Global_StatisticMap_DetailInfo_DisplayDate = value
        End Set
    End Property

    Public Overridable Property lbl_Global_StatisticMap_DetailInfo_Customer As Text
        Get
            Return _lbl_Global_StatisticMap_DetailInfo_Customer
        End Get
        Set(value As Text)
            ' Customer's getter and setter touch only their own field, like the other DetailInfo
            ' captions.
            _lbl_Global_StatisticMap_DetailInfo_Customer = value
        End Set
    End Property

    Public Overridable Property lbl_Global_StatisticMap_DetailInfo_City As Text
        Get
            Return _lbl_Global_StatisticMap_DetailInfo_City
        End Get
        Set(value As Text)
            ' City is the last of the 11 label captions in the map region; with 53 display-type
            ' captions and three buttons, the region holds 67 properties.
            _lbl_Global_StatisticMap_DetailInfo_City = value
        End Set
    End Property


#End Region 'Global_Map

#End Region 'Global

#Region "Global_Statistic"

    ''' <summary>
    ''' Category puts these captions in a "Global_Statistic" group in the grid. The Description text
    ''' appears in the help pane when the property is selected.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Statistik - Auswahl - Zeitraum' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_Statistic_Selection_CaptionCompleteCumulative() As Text
        Get
            ' The empty parentheses after the property name change nothing in VB, so this property
            ' is used exactly like the map captions written without them.
            Return _lbl_Global_Statistic_Selection_CaptionCompleteCumulative
        End Get
        Set(ByVal value As Text)
            ' ByVal on the setter's parameter is VB's default, so this setter behaves the same as
            ' the map setters that leave it out.
            _lbl_Global_Statistic_Selection_CaptionCompleteCumulative = value
        End Set
    End Property

    ''' <summary>
    ''' This property uses the same three attributes as the one above. Leaving out the Content
    ''' visibility would make the designer treat the value as a whole reference instead of writing
    ''' its members.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Statistik - Auswahl - Vertreter-Provision' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_Statistic_Selection_CaptionAgentProvision() As Text
        Get
            ' The Category string must match Global_Statistic letter for letter; a property with a
            ' differently spelled category would open a separate group in the grid.
            Return _lbl_Global_Statistic_Selection_CaptionAgentProvision
        End Get
        Set(ByVal value As Text)
            ' The attributes above affect only how tools present and serialize the property; the
            ' setter itself still stores the value exactly as given.
            _lbl_Global_Statistic_Selection_CaptionAgentProvision = value
        End Set
    End Property


    ''' <summary>
    ''' lbl_Global_Statistic_Title and lbl_Global_Statistic_SubTitle each hold their own Text.
    ''' Changing the title caption leaves the subtitle as it was.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Statistik - Titel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_Statistic_Title() As Text
        Get
            ' The Description strings are German and name the screen item in quotes in the form
            ' 'Global - Statistik - ...'; a new caption in this group that follows the form gets
            ' matching help text.
            Return _lbl_Global_Statistic_Title
        End Get
        Set(ByVal value As Text)
            ' Of the seven captions in this region, four are labels, two are textboxes and one is
            ' a radio button, as both the lbl_, txt_ and rad_ prefixes and the Description texts
            ' show.
            _lbl_Global_Statistic_Title = value
        End Set
    End Property

    ''' <summary>
    ''' This attribute block matches the title's apart from the Description text, so the subtitle is
    ''' grouped and serialized the same way.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Global - Statistik - Untertitel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Global_Statistic_SubTitle() As Text
        Get
            ' Reading the subtitle returns only its own field; nothing here composes it from the
            ' title or appends it to it.
            Return _lbl_Global_Statistic_SubTitle
        End Get
        Set(ByVal value As Text)
            _lbl_Global_Statistic_SubTitle = value
        End Set
    End Property


    ''' <summary>
    ''' The textbox title caption is held apart from lbl_Global_Statistic_Title. Changing the
    ''' label's wording leaves the textbox caption unchanged, and the reverse is also true.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Textbox für 'Global - Statistik - Titel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Statistic_Title() As Text
        Get
            ' Its Description differs from lbl_Global_Statistic_Title's only in naming the textbox
            ' instead of the label, so in the grid's help pane that wording is what tells the two
            ' apart.
            Return _txt_Global_Statistic_Title
        End Get
        Set(ByVal value As Text)
            _txt_Global_Statistic_Title = value
        End Set
    End Property

    ''' <summary>
    ''' The textbox subtitle likewise has its own Text, kept apart from
    ''' lbl_Global_Statistic_SubTitle.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung der Textbox für 'Global - Statistik - Untertitel' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Statistic_SubTitle() As Text
        Get
            Return _txt_Global_Statistic_SubTitle
        End Get
        Set(ByVal value As Text)
            ' The textbox subtitle setter writes only _txt_Global_Statistic_SubTitle, so filling
            ' the label captions does not fill the textbox ones.
            _txt_Global_Statistic_SubTitle = value
        End Set
    End Property

    ''' <summary>
    ''' This is the only radio-button caption in the Global_Statistic group. It uses the same
    ''' Category and Content serialization as the label and textbox captions, so it is listed and
    ''' stored the same way.
    ''' </summary>
    <ComponentModel.Category("Global_Statistic")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Global - Statistik - Anzeigeoption - Gesamt-Statistik' ein.")>
    <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Global_Statistic_StatisticShow_Complete() As Text
        Get
            ' The Description places this caption under 'Anzeigeoption - Gesamt-Statistik';
            ' another display-option radio button would need its own property with the same three
            ' attributes to appear in this group.
            Return _rad_Global_Statistic_StatisticShow_Complete
        End Get
        Set(ByVal value As Text)
            ' As with every caption in this file, the base setter keeps the last value assigned;
            ' assigning twice leaves only the second.
            _rad_Global_Statistic_StatisticShow_Complete = value
        End Set
    End Property

#End Region 'Global_Statistic

End Class
