'################################################################################
'#################################################################### LANGUAGE
'
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan
    '
    ' Article - Cross-Selling
    '
    <ComponentModel.Category("Article_CrossSelling"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Cross-Selling - Sortierreihenfolge' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_Article_CrossSellingOrder As String
    '
    <ComponentModel.Category("Article_CrossSelling"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Frage für 'Artikel - Cross-Selling - Löschen der Cross-Selling Informationen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_CrossSelling_Delete As String
    '
    <ComponentModel.Category("Article_CrossSelling"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Cross-Selling - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_CrossSelling_Killed As String
    '
    <ComponentModel.Category("Article_CrossSelling"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Nachricht für 'Artikel - Cross-Selling - Doppelte Cross-Selling Information' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_CrossSelling_DoubleRecord As String
    '
    ' Article - BalanceProvision
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Abgleich-Provision' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property btn_Article_BalanceProvision As TextType
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Überschrift' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_Headline As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Rabatt - Überschrift' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_AllowanceHeadline As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Agenturprovision - Überschrift' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_AgencyProvisionHeadline As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Vertreterprovision - Überschrift' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_AgentProvisionHeadline As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 1' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_Scale1 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 2' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_Scale2 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 3' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_Scale3 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 4' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_Scale4 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 5' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_Scale5 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 6' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_Scale6 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 7' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_Scale7 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 8' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_Scale8 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 9' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_Scale9 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Abgleich-Provision - Abgleichstaffel 10' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BalanceProvision_Scale10 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 1' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_Allowance1 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 1' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgencyProvision1 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 1' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgentProvision1 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 2' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_Allowance2 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 2' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgencyProvision2 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 2' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgentProvision2 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 3' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_Allowance3 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 3' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgencyProvision3 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 3' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgentProvision3 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 4' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_Allowance4 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 4' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgencyProvision4 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 4' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgentProvision4 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 5' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_Allowance5 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 5' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgencyProvision5 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 5' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgentProvision5 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 6' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_Allowance6 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 6' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgencyProvision6 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 6' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgentProvision6 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 7' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_Allowance7 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 7' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgencyProvision7 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 7' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgentProvision7 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 8' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_Allowance8 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 8' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgencyProvision8 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 8' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgentProvision8 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Rabatt 9' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_Allowance9 As Text
    '
    <ComponentModel.Category("Article_BalanceProvision"), System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Abgleich-Provision - Agenturprovision 9' ein."), ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BalanceProvision_AgencyProvision9 As Text
End Class
'################################################################################
'#########################################################################
'
