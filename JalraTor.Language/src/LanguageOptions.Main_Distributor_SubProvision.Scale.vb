Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main"

#Region "Main - Distributor"

#Region "Main - Distributor - Provision sub classification"
#Region "Main - Distributor - Provision sub classification - Text"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 7' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 7' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale7_Scale As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 8' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 8' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale8_Scale As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 9' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 9' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale9_Scale As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 10' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 10' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale10_Scale As Text

#End Region
#Region "Main - Distributor - Provision sub classification - Value"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 1 - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 1 - Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale1_Value As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 2 - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 2 - Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale2_Value As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 3 - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 3 - Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale3_Value As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 4 - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 4 - Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale4_Value As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 5 - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 5 - Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale5_Value As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 6 - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 6 - Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale6_Value As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 7 - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 7 - Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale7_Value As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 8 - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 8 - Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale8_Value As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 9 - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 9 - Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale9_Value As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 10 - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provision-Staffel - Staffel 10 - Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubProvision_Scale10_Value As Text

#End Region

#Region "Main - Distributor - Provision Type"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Provision-Staffel - Staffel-Art - ab Menge' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Provision-Staffel - Staffel-Art - ab Menge' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Distributor_SubProvision_ProvisionType_Lot As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Provision-Staffel - Staffel-Art - ab Summe' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Provision-Staffel - Staffel-Art - ab Summe' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Distributor_SubProvision_ProvisionType_Sum As Text

#End Region

#Region "Main - Distributor - Provision sub classification List-View-Columns"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Preiskategorie' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Preiskategorie' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_PriceCategory As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Beleg-Merkmal' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Beleg-Merkmal' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_DocumentNote As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Value As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel-Art' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel-Art' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_ScaleType As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 1 ab' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 1 ab' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale1_Scale As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 1 Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 1 Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale1_Value As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 2 ab' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 2 ab' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale2_Scale As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 2 Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 2 Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale2_Value As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 3 ab' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 3 ab' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale3_Scale As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 3 Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 3 Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale3_Value As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 4 ab' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 4 ab' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale4_Scale As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 4 Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 4 Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale4_Value As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 5 ab' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 5 ab' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale5_Scale As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 5 Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 5 Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale5_Value As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 6 ab' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 6 ab' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale6_Scale As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 6 Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 6 Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale6_Value As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 7 ab' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 7 ab' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale7_Scale As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 7 Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 7 Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale7_Value As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 8 ab' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 8 ab' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale8_Scale As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 8 Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 8 Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale8_Value As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 9 ab' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 9 ab' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale9_Scale As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 9 Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 9 Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale9_Value As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 10 ab' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 10 ab' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale10_Scale As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 10 Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Provision-Staffel - Staffel 10 Provision' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubProvision_Scale10_Value As String
#End Region

#Region "Main - Distributor - Provision classification message"
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Haupt - Lieferant - Provision-Staffel - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_SubProvision"),
         System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Provision-Staffel - Löschen' ein." & vbCrLf &
                                           "Platzhalter #return# - für Umbruch"),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_SubProvision_Delete As String
#End Region
#End Region
#End Region
#End Region

End Class
