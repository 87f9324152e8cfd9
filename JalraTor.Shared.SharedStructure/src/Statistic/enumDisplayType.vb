' Lists the map granularities a statistic can be shown at. They run from nationwide postal-code
' prefixes and federal states down to each state's districts and postal-code levels. Every member
' carries a System.ComponentModel DescriptionAttribute holding its German display label, so a UI
' that reads that attribute shows the label rather than the member name. Values are explicit and
' grouped in blocks of ten per region.
Imports System.ComponentModel

Namespace Statistic
Public Enum enumDisplayType
    ''' <summary>
    ''' None keeps 0 as the unset default, as most enums in this assembly do.
    ''' </summary>
    None = 0

    ''' <summary>
    ''' Nationwide postal-code levels run 11 to 14 in sequence, so the five-digit level is 14 and
    ''' there is no four-digit member.
    ''' </summary>
    <Description("PLZ 1-stellig")> Plz1 = 11
    <Description("PLZ 2-stellig")> Plz2 = 12
    <Description("PLZ 3-stellig")> Plz3 = 13
    ''' <summary>
    ''' Values 15 to 19, like every other gap, are not defined members, so Enum.IsDefined returns
    ''' False for them.
    ''' </summary>
    <Description("PLZ 5-stellig")> Plz5 = 14

    ''' <summary>
    ''' The single all-states map sits alone at 20.
    ''' </summary>
    <Description("Bundesländer")> Bundeslander = 20

    ''' <summary>
    ''' Each state then gets its own block of ten. The tens digit selects the state, from 30 for
    ''' Baden-Württenberg to 180 for Thüringen, and the _Basis member takes the round value.
    ''' </summary>
    <Description("Baden-Württenberg")> BadenWuerttenberg_Basis = 30
    ''' <summary>
    ''' Within a block the units digit is a running position, not a fixed granularity; here Plz2 is
    ''' 32 because Landkreis takes 31.
    ''' </summary>
    <Description("Baden-Württenberg - Landkreise")> BadenWuerttenberg_Landkreis = 31
    <Description("Baden-Württenberg - PLZ 2-stellig")> BadenWuerttenberg_Plz2 = 32
    <Description("Baden-Württenberg - PLZ 3-stellig")> BadenWuerttenberg_Plz3 = 33
    <Description("Baden-Württenberg - PLZ 4-stellig")> BadenWuerttenberg_Plz4 = 34
    <Description("Baden-Württenberg - PLZ 5-stellig")> BadenWuerttenberg_Plz5 = 35

    ''' <summary>
    ''' Bayern stops at the three-digit level (43), so 44 to 49 are free.
    ''' </summary>
    <Description("Bayern")> Bayern_Basis = 40
    <Description("Bayern - Landkreise")> Bayern_Landkreis = 41
    <Description("Bayern - PLZ 2-stellig")> Bayern_Plz2 = 42
    <Description("Bayern - PLZ 3-stellig")> Bayern_Plz3 = 43

    ''' <summary>
    ''' Berlin has Berlin_Statdteile at 51 in place of a Landkreis entry and no four-digit level, so
    ''' its five-digit level is 54.
    ''' </summary>
    <Description("Berlin")> Berlin_Basis = 50
    <Description("Berlin - Stadtteile")> Berlin_Statdteile = 51
    <Description("Berlin - PLZ 2-stellig")> Berlin_Plz2 = 52
    <Description("Berlin - PLZ 3-stellig")> Berlin_Plz3 = 53
    <Description("Berlin - PLZ 5-stellig")> Berlin_Plz5 = 54

    ''' <summary>
    ''' Full block layout: Basis, Landkreis, then postal-code levels 2, 3, 4 and 5 at offsets 0 to
    ''' 5.
    ''' </summary>
    <Description("Brandenburg")> Brandenburg_Basis = 60
    <Description("Brandenburg - Landkreise")> Brandenburg_Landkreis = 61
    <Description("Brandenburg - PLZ 2-stellig")> Brandenburg_Plz2 = 62
    <Description("Brandenburg - PLZ 3-stellig")> Brandenburg_Plz3 = 63
    <Description("Brandenburg - PLZ 4-stellig")> Brandenburg_Plz4 = 64
    <Description("Brandenburg - PLZ 5-stellig")> Brandenburg_Plz5 = 65

    ''' <summary>
    ''' Bremen uses the full six-member layout, 70 to 75.
    ''' </summary>
    <Description("Bremen")> Bremen_Basis = 70
    <Description("Bremen - Landkreise")> Bremen_Landkreis = 71
    <Description("Bremen - PLZ 2-stellig")> Bremen_Plz2 = 72
    <Description("Bremen - PLZ 3-stellig")> Bremen_Plz3 = 73
    <Description("Bremen - PLZ 4-stellig")> Bremen_Plz4 = 74
    <Description("Bremen - PLZ 5-stellig")> Bremen_Plz5 = 75

    ''' <summary>
    ''' Hamburg has no district entry, so its offsets shift down: Hamburg_Plz2 is 81, whereas
    ''' Hessen_Plz2 is 92. The level therefore cannot be derived from the value Mod 10.
    ''' </summary>
    <Description("Hamburg")> Hamburg_Basis = 80
    <Description("Hamburg - PLZ 2-stellig")> Hamburg_Plz2 = 81
    <Description("Hamburg - PLZ 3-stellig")> Hamburg_Plz3 = 82
    <Description("Hamburg - PLZ 5-stellig")> Hamburg_Plz5 = 83

    <Description("Hessen")> Hessen_Basis = 90
    <Description("Hessen - Landkreise")> Hessen_Landkreis = 91
    <Description("Hessen - PLZ 2-stellig")> Hessen_Plz2 = 92
    <Description("Hessen - PLZ 3-stellig")> Hessen_Plz3 = 93
    <Description("Hessen - PLZ 4-stellig")> Hessen_Plz4 = 94
    <Description("Hessen - PLZ 5-stellig")> Hessen_Plz5 = 95

    ''' <summary>
    ''' From here through Thüringen every state uses the full layout; for example, Sachsen_Plz4 is
    ''' 150 + 4 = 154.
    ''' </summary>
    <Description("Mecklenburg-Vorpommern")> MecklenburgVorpommern_Basis = 100
    <Description("Mecklenburg-Vorpommern - Landkreise")> MecklenburgVorpommern_Landkreis = 101
    <Description("Mecklenburg-Vorpommern - PLZ 2-stellig")> MecklenburgVorpommern_Plz2 = 102
    <Description("Mecklenburg-Vorpommern - PLZ 3-stellig")> MecklenburgVorpommern_Plz3 = 103
    <Description("Mecklenburg-Vorpommern - PLZ 4-stellig")> MecklenburgVorpommern_Plz4 = 104
    <Description("Mecklenburg-Vorpommern - PLZ 5-stellig")> MecklenburgVorpommern_Plz5 = 105

    <Description("Niedersachsen")> Niedersachsen_Basis = 110
    <Description("Niedersachsen - Landkreise")> Niedersachsen_Landkreis = 111
    <Description("Niedersachsen - PLZ 2-stellig")> Niedersachsen_Plz2 = 112
    <Description("Niedersachsen - PLZ 3-stellig")> Niedersachsen_Plz3 = 113
    <Description("Niedersachsen - PLZ 4-stellig")> Niedersachsen_Plz4 = 114
    <Description("Niedersachsen - PLZ 5-stellig")> Niedersachsen_Plz5 = 115

    <Description("Nordrhein-Westfalen")> NordrheinWestfalen_Basis = 120
    <Description("Nordrhein-Westfalen - Landkreise")> NordrheinWestfalen_Landkreis = 121
    <Description("Nordrhein-Westfalen - PLZ 2-stellig")> NordrheinWestfalen_Plz2 = 122
    <Description("Nordrhein-Westfalen - PLZ 3-stellig")> NordrheinWestfalen_Plz3 = 123
    <Description("Nordrhein-Westfalen - PLZ 4-stellig")> NordrheinWestfalen_Plz4 = 124
    <Description("Nordrhein-Westfalen - PLZ 5-stellig")> NordrheinWestfalen_Plz5 = 125

    <Description("Rheinland-Pfalz")> RheinlandPfalz_Basis = 130
    <Description("Rheinland-Pfalz - Landkreise")> RheinlandPfalz_Landkreis = 131
    <Description("Rheinland-Pfalz - PLZ 2-stellig")> RheinlandPfalz_Plz2 = 132
    <Description("Rheinland-Pfalz - PLZ 3-stellig")> RheinlandPfalz_Plz3 = 133
    <Description("Rheinland-Pfalz - PLZ 4-stellig")> RheinlandPfalz_Plz4 = 134
    <Description("Rheinland-Pfalz - PLZ 5-stellig")> RheinlandPfalz_Plz5 = 135

    <Description("Saarland")> Saarland_Basis = 140
    <Description("Saarland - Landkreise")> Saarland_Landkreis = 141
    <Description("Saarland - PLZ 2-stellig")> Saarland_Plz2 = 142
    <Description("Saarland - PLZ 3-stellig")> Saarland_Plz3 = 143
    <Description("Saarland - PLZ 4-stellig")> Saarland_Plz4 = 144
    <Description("Saarland - PLZ 5-stellig")> Saarland_Plz5 = 145

    <Description("Sachsen")> Sachsen_Basis = 150
    <Description("Sachsen - Landkreise")> Sachsen_Landkreis = 151
    <Description("Sachsen - PLZ 2-stellig")> Sachsen_Plz2 = 152
    <Description("Sachsen - PLZ 3-stellig")> Sachsen_Plz3 = 153
    <Description("Sachsen - PLZ 4-stellig")> Sachsen_Plz4 = 154
    <Description("Sachsen - PLZ 5-stellig")> Sachsen_Plz5 = 155

    <Description("Sachsen-Anhalt")> SachsenAnhalt_Basis = 160
    <Description("Sachsen-Anhalt - Landkreise")> SachsenAnhalt_Landkreis = 161
    <Description("Sachsen-Anhalt - PLZ 2-stellig")> SachsenAnhalt_Plz2 = 162
    <Description("Sachsen-Anhalt - PLZ 3-stellig")> SachsenAnhalt_Plz3 = 163
    <Description("Sachsen-Anhalt - PLZ 4-stellig")> SachsenAnhalt_Plz4 = 164
    <Description("Sachsen-Anhalt - PLZ 5-stellig")> SachsenAnhalt_Plz5 = 165

    <Description("Schleswig-Holstein")> SchleswigHolstein_Basis = 170
    <Description("Schleswig-Holstein - Landkreise")> SchleswigHolstein_Landkreis = 171
    <Description("Schleswig-Holstein - PLZ 2-stellig")> SchleswigHolstein_Plz2 = 172
    <Description("Schleswig-Holstein - PLZ 3-stellig")> SchleswigHolstein_Plz3 = 173
    <Description("Schleswig-Holstein - PLZ 4-stellig")> SchleswigHolstein_Plz4 = 174
    <Description("Schleswig-Holstein - PLZ 5-stellig")> SchleswigHolstein_Plz5 = 175

    ''' <summary>
    ''' Thüringen, at 180 to 185, holds the highest values; the next unused block starts at 190.
    ''' </summary>
    <Description("Thüringen")> Thueringen_Basis = 180
    <Description("Thüringen - Landkreise")> Thueringen_Landkreis = 181
    <Description("Thüringen - PLZ 2-stellig")> Thueringen_Plz2 = 182
    <Description("Thüringen - PLZ 3-stellig")> Thueringen_Plz3 = 183
    <Description("Thüringen - PLZ 4-stellig")> Thueringen_Plz4 = 184
    <Description("Thüringen - PLZ 5-stellig")> Thueringen_Plz5 = 185

End Enum
End Namespace
