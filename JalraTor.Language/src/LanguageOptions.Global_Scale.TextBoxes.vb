#Region "Imports"

Imports System.ComponentModel

#End Region

''' <summary>This class contains all dynamic variable labels for your application.</summary>
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>This property stores the name for variable 'txt_Global_Scale4'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 4 gültig ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale4 As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale5'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 5 gültig ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale5 As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale6'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 6 gültig ab' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale6 As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale7'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 7 gültig ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale7 As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale8'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 8 gültig ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale8 As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale9'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 9 gültig ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale9 As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale10'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 10 gültig ab' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale10 As Text

    ''' <summary>This property stores the name for variable 'txt_Global_Scale1_PriceNet'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale1_PriceNet As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale2_PriceNet'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale2_PriceNet As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale3_PriceNet'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale3_PriceNet As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale4_PriceNet'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale4_PriceNet As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale5_PriceNet'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale5_PriceNet As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale6_PriceNet'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 6' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale6_PriceNet As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale7_PriceNet'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 7' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale7_PriceNet As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale8_PriceNet'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 8' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale8_PriceNet As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale9_PriceNet'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 9' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale9_PriceNet As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale10_PriceNet'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 10' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale10_PriceNet As Text

    ''' <summary>This property stores the name for variable 'txt_Global_Scale1_PriceGross'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale1_PriceGross As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale2_PriceGross'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale2_PriceGross As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale3_PriceGross'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale3_PriceGross As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale4_PriceGross'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale4_PriceGross As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale5_PriceGross'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale5_PriceGross As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale6_PriceGross'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 6' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale6_PriceGross As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale7_PriceGross'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 7' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale7_PriceGross As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale8_PriceGross'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 8' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale8_PriceGross As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale9_PriceGross'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 9' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale9_PriceGross As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale10_PriceGross'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 10' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale10_PriceGross As Text

    ''' <summary>This property stores the name for variable 'txt_Global_Scale1_Allowance'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Rabatt - Staffel 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale1_Allowance As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale2_Allowance'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Rabatt - Staffel 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale2_Allowance As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale3_Allowance'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Rabatt - Staffel 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale3_Allowance As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale4_Allowance'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Rabatt - Staffel 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale4_Allowance As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale5_Allowance'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Rabatt - Staffel 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale5_Allowance As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale6_Allowance'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Rabatt - Staffel 6' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale6_Allowance As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale7_Allowance'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Rabatt - Staffel 7' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale7_Allowance As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale8_Allowance'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Rabatt - Staffel 8' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale8_Allowance As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale9_Allowance'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Rabatt - Staffel 9' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale9_Allowance As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale10_Allowance'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Rabatt - Staffel 10' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale10_Allowance As Text

    ''' <summary>This property stores the name for variable 'txt_Global_Scale1_ProvisionAgency'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale1_ProvisionAgency As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale2_ProvisionAgency'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale2_ProvisionAgency As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale3_ProvisionAgency'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale3_ProvisionAgency As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale4_ProvisionAgency'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale4_ProvisionAgency As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale5_ProvisionAgency'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale5_ProvisionAgency As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale6_ProvisionAgency'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 6' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale6_ProvisionAgency As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale7_ProvisionAgency'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 7' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale7_ProvisionAgency As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale8_ProvisionAgency'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 8' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale8_ProvisionAgency As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale9_ProvisionAgency'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 9' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale9_ProvisionAgency As Text
    ''' <summary>This property stores the name for variable 'txt_Global_Scale10_ProvisionAgency'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 10' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale10_ProvisionAgency As Text


    ''' <summary>This property stores the name for variable 'txt_Global_Scale1_ProvisionAgent1'.</summary>
    <Category("Global_Scale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Global_Scale1_ProvisionAgent1 As Text

End Class
