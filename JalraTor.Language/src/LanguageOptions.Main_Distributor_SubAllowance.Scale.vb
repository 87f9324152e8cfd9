Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Klasse 'Dictionary', lsv_..., lbl_..., txt_..., chk_..., rad_..."
    ''' -----------------------------------------------------------------------------------------------------------
    ''' <summary>Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 9' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 9' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubAllowance_Scale9 As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 10' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 10' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Distributor_SubAllowance_Scale10 As Language.Text

    ''' -----------------------------------------------------------------------------------------------------------
    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Preiskategorie' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Preiskategorie' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_PriceCategory As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Beleg-Merkmal' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Beleg-Merkmal' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_DocumentNote As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Rabatt ohne Staffel' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Rabatt ohne Staffel' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Value As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 1' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 1' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale1_Scale As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 2' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 2' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale2_Scale As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 3' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 3' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale3_Scale As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 4' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 4' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale4_Scale As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 5' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 5' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale5_Scale As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 6' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 6' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale6_Scale As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 7' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 7' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale7_Scale As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 8' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 8' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale8_Scale As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 9' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 9' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale9_Scale As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 10' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 10' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale10_Scale As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 1 - Rabatt' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 1 - Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale1_Value As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 2 - Rabatt' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 2 - Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale2_Value As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 3 - Rabatt' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 3 - Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale3_Value As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 4 - Rabatt' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 4 - Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale4_Value As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 5 - Rabatt' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 5 - Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale5_Value As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 6 - Rabatt' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 6 - Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale6_Value As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 7 - Rabatt' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 7 - Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale7_Value As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 8 - Rabatt' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 8 - Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale8_Value As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 9 - Rabatt' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 9 - Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale9_Value As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 10 - Rabatt' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 10 - Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_SubAllowance_Scale10_Value As Language.Text

    ''' -----------------------------------------------------------------------------------------------------------
    ''' <summary>Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Rabatt-Staffel - Staffel-Art - ab Menge' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Rabatt-Staffel - Staffel-Art - ab Menge' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Distributor_SubAllowance_ProvisionType_Lot As Language.Text

    ''' <summary>Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Rabatt-Staffel - Staffel-Art - ab Summe' ein.</summary>
    <System.ComponentModel.Category("Main_Distributor_SubAllowance"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Rabatt-Staffel - Staffel-Art - ab Summe' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Distributor_SubAllowance_ProvisionType_Sum As Language.Text

    ''' -----------------------------------------------------------------------------------------------------------
    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Preiskategorie' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Preiskategorie' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_PriceCategory As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Beleg-Merkmal' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Beleg-Merkmal' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_DocumentNote As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Rabatt' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Value As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel-Art' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel-Art' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_ScaleType As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 1 ab' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 1 ab' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale1_Scale As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 1 Rabatt' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 1 Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale1_Value As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 2 ab' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 2 ab' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale2_Scale As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 2 Rabatt' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 2 Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale2_Value As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 3 ab' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 3 ab' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale3_Scale As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 3 Rabatt' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 3 Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale3_Value As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 4 ab' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 4 ab' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale4_Scale As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 4 Rabatt' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 4 Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale4_Value As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 5 ab' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 5 ab' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale5_Scale As String

    ''' <summary>Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 5 Rabatt' ein.</summary>
    <System.ComponentModel.Category("Article_Inventory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Lieferant - Rabatt-Staffel - Staffel 5 Rabatt' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Distributor_SubAllowance_Scale5_Value As String

#End Region

End Class
