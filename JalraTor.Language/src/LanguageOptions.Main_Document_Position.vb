Imports CSDatabaseLayerV2019

Imports System.ComponentModel
Imports System.ComponentModel.DesignerSerializationVisibility

Partial Public Class LanguageOptions

    Implements iLanguage_KanBan

#Region "Definition Standard-Label-Area"


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Retoure - Beschädigung Produkt' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Position - Retoure - Beschädigung Produkt' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property lbl_Main_Document_Position_Retoure_ProductDamage As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Positionseingabe' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Positionseingabe' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Position As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Menge' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Menge' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Lot As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Preis' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Preis' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Price As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Zuschlag (%)' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Zuschlag (%)' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_AdditionPercent As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Zuschlag-Summe' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Zuschlag-Summe' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_AdditionSum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Lizenzgebühr per Artikel' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Lizenzgebühr per Artikel' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_LicenceAdditionNet As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Summe der Lizenzgebühren per Artikel' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Summe der Lizenzgebühren per Artikel' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_LicenceAdditionNetSum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt (%)' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt (%)' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_AllowancePercent As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt-Summe' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt-Summe' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_AllowanceSum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt 2 (%)' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt 2 (%)' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Allowance2Percent As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt-Summe 2' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Rabatt-Summe 2' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Allowance2Sum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Agenturprovision (%)' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Agenturprovision (%)' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_AgencyProvisionPercent As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Agenturprovision-Summe' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Agenturprovision-Summe' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_AgencyProvisionSum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision (%)' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision (%)' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_AgentProvisionPercent As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision-Summe' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision-Summe' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_AgentProvisionSum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision 2 (%)' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision 2 (%)' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Agent2ProvisionPercent As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision-Summe 2' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision-Summe 2' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Agent2ProvisionSum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision 2 (%)' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision 2 (%)' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Agent3ProvisionPercent As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision-Summe 3' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Vertreterprovision-Summe 3' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Agent3ProvisionSum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Verkaufs-Art' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Verkaufs-Art' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_SalesCharacter As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Kommission' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Kommission' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Commission As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Muster' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Muster' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Model As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Lager' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Lager' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Stock As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Kommissionslager (bei Lieferschein wenn Kommissionskunde)' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Kommissionslager (bei Lieferschein wenn Kommissionskunde)' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_StockCommission As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - ggf. abweichendes Lieferdatum' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - ggf. abweichendes Lieferdatum' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_ExpectedDeliveryDate As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - ggf. abweichende Liefer-KW' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - ggf. abweichende Liefer-KW' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_ExpectedDeliveryCalendarWeek As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Positions-Information' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Positions-Information' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_PositionInfo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - E.K.-Preis' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - E.K.-Preis' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_BasePrice As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - MwSt.-Satz' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - MwSt.-Satz' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_SalesTax As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Leistungsverzeichnis-Nummer' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Leistungsverzeichnis-Nummer' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_PerformanceDirectoryNumber As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Retoure - Menge zurückerhalten' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Retoure - Menge zurückerhalten' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Retoure_LotReceived As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Retoure - Menge ohne Beanstandung' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Retoure - Menge ohne Beanstandung' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Retoure_LotOk As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Retoure - Menge ins Lager' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Retoure - Menge ins Lager' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Retoure_LotToStock As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Retoure - Info' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document_Position"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Position - Retoure - Info' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_Position_Retoure_Info As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Menge' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document"), Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Menge' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property lbl_Main_Document_SumInput_Lot As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Summe' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document"), Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Summe' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property lbl_Main_Document_SumInput_Sum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Rabatt' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document"), Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Rabatt' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property lbl_Main_Document_SumInput_Allowance As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Agentur-Provision' ein.
	''' </summary>
	''' <returns></returns>
	<Category("Main_Document"), Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Agentur-Provision' ein."), DesignerSerializationVisibility(Content)>
	Public Overridable Property lbl_Main_Document_SumInput_AgencyProvision As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Vertreter-Provision' ein.
	''' </summary>
	''' <returns></returns>
	<Category("Main_Document"), Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Vertreter-Provision' ein."), DesignerSerializationVisibility(Content)>
	Public Overridable Property lbl_Main_Document_SumInput_AgentProvision As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Vertreter-Provision 2' ein.
	''' </summary>
	''' <returns></returns>
	<Category("Main_Document"), Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Vertreter-Provision 2' ein."), DesignerSerializationVisibility(Content)>
	Public Overridable Property lbl_Main_Document_SumInput_Agent2Provision As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Vertreter-Provision 3' ein.
	''' </summary>
	''' <returns></returns>
	<Category("Main_Document"), Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Summen-Eingabe - Vertreter-Provision 3' ein."), DesignerSerializationVisibility(Content)>
	Public Overridable Property lbl_Main_Document_SumInput_Agent3Provision As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Menge' ein.
	''' </summary>
	''' <returns></returns>
	<Category("Main_Document"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Menge' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_SumInput_Lot As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Summe' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Summe' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_SumInput_Sum As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Rabatt in Prozent' ein.
    ''' </summary>
    ''' <returns></returns>
	<Category("Main_Document"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Rabatt in Prozent' ein."), DesignerSerializationVisibility(Content)>
    Public Overridable Property txt_Main_Document_SumInput_AllowancePercent As Text

#End Region

End Class
