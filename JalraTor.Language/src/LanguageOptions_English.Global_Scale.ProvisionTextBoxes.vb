Imports System.ComponentModel

Partial Public Class LanguageOptions_English
	Inherits LanguageOptions

#Region "Properties"

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 1' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 1' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale1_ProvisionAgent1 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 2' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 2' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale2_ProvisionAgent1 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 3' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 3' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale3_ProvisionAgent1 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 4' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 4' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale4_ProvisionAgent1 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 5' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 5' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale5_ProvisionAgent1 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 6' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 6' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale6_ProvisionAgent1 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 7' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 7' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale7_ProvisionAgent1 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 8' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 8' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale8_ProvisionAgent1 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 9' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 9' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale9_ProvisionAgent1 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 10' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 1 - Staffel 10' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale10_ProvisionAgent1 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 1' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 1' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale1_ProvisionAgent2 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 2' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 2' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale2_ProvisionAgent2 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 3' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 3' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale3_ProvisionAgent2 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 4' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 4' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale4_ProvisionAgent2 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 5' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 5' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale5_ProvisionAgent2 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 6' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 6' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale6_ProvisionAgent2 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 7' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 7' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale7_ProvisionAgent2 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 8' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 8' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale8_ProvisionAgent2 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 9' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 9' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale9_ProvisionAgent2 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 10' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Provision Vertreter 2 - Staffel 10' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Global_Scale10_ProvisionAgent2 As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 1' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 1' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale1 As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 2' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 2' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale2 As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 3' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 3' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale3 As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 4' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 4' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale4 As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 5' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 5' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale5 As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 6' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 6' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale6 As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 7' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 7' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale7 As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 8' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 8' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale8 As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 9' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 9' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale9 As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 10' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Staffel 10' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale10 As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 1' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 1' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale1_PriceNet As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 2' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 2' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale2_PriceNet As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 3' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 3' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale3_PriceNet As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 4' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 4' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale4_PriceNet As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 5' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 5' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale5_PriceNet As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 6' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 6' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale6_PriceNet As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 7' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 7' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale7_PriceNet As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 8' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 8' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale8_PriceNet As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 9' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 9' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale9_PriceNet As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 10' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Netto) - Staffel 10' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale10_PriceNet As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 1' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 1' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale1_PriceGross As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 2' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 2' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale2_PriceGross As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 3' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 3' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale3_PriceGross As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 4' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 4' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale4_PriceGross As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 5' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 5' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale5_PriceGross As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 6' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 6' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale6_PriceGross As String

	''' <summary>
	''' Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 7' ein.
	''' </summary>
	<Category("Global_Scale")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Global - Staffel - Preis (Brutto) - Staffel 7' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Global_Scale7_PriceGross As String

#End Region

End Class
