' Declares localizable caption and message entries for three article screens: article set
' dependencies, article quality management (inspection and putting goods into stock), and article
' production information. Every entry is an auto-implemented Overridable property with no logic,
' so it stays Nothing until something assigns it. Its attributes control how a
' System.ComponentModel-aware editor such as a PropertyGrid shows it. Category sets the group
' heading, Description gives the German help text for whoever edits the captions, and
' DesignerSerializationVisibility.Content has the designer serializer write out the value's
' members instead of the object reference.
Imports System.ComponentModel

Partial Public Class LanguageOptions

	Implements iLanguage_KanBan

#Region "Artikel"

#Region "ArticleSetDependencies"

	''' <summary>
	''' Button captions in this file are typed TextType, while label and text box captions use Text.
	''' A caption therefore cannot be moved between a button property and a label property without
	''' changing its declared type. Because the property is Overridable, a derived class can replace
	''' its getter or setter.
	''' </summary>
	<Category("Article_SetDependencies")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Artikelset-Abhängigkeiten' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property btn_Article_SetDependencies As TextType

	''' <summary>
	''' A PropertyGrid groups entries only when their Category strings match exactly, so this
	''' headline sits beside the button above under "Article_SetDependencies". A typo in the string
	''' would open a separate group.
	''' </summary>
	<Category("Article_SetDependencies")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Artikelset-Abhängigkeiten - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_SetDependencies_Headline As Text

#End Region

#Region "Article QM"

	''' <summary>
	''' Quality management entries start here, all under "Article_QM" except the delete message
	''' further down. The lbl_ entries are label captions and the txt_ entries are text box
	''' captions. Most of them come in same-named pairs: Date, User, Stock, LotInClaim, Info and the
	''' InStock variants.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_Headline As Text

	''' <summary>
	''' The IncomingGoodsMovement entries describe the goods receipt section: a headline, then the
	''' received amount and the store.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Zugang - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_IncomingGoodsMovement_Headline As Text

	''' <summary>
	''' Its description calls this the quantity in the goods receipt, although the property name
	''' says Lot.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Zugang - Menge in Zugang' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_IncomingGoodsMovement_Lot As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Zugang - Lager' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_IncomingGoodsMovement_Stock As Text

	''' <summary>
	''' This entry and lbl_Article_QM_StatusNone below form a pair of alternative texts. Per their
	''' descriptions, one says the inspection was already carried out and the other says none was
	''' carried out.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Info - QS wurde bereits ausgeführt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_StatusDone As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Info - Keine QS ausgeführt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_StatusNone As Text

	''' <summary>
	''' Date, User, Stock, LotInClaim and Info label the fields of one inspection record. Per the
	''' descriptions these are the inspection date, the person who did it, the store, the quantity
	''' under complaint, and notes on the inspection. Each has a matching txt_ entry further down.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Datum der Prüfung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_Date As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Bearbeiter der Prüfung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_User As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Lager' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_Stock As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Beanstandete Menge' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_LotInClaim As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Info zur Prüfung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_Info As Text

	''' <summary>
	''' This entry and lbl_Article_QM_InStock_StatusNone below form the same done/not-done pair as
	''' the inspection status texts, here for putting the goods into stock.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Einlagerung - Info - Einlagerung wurde bereits ausgeführt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_InStock_StatusDone As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Einlagerung - Info - Keine Einlagerung ausgeführt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_InStock_StatusNone As Text

	''' <summary>
	''' Date and User label the stock entry's date and the person who did it, kept apart from the
	''' inspection's own date and user entries above.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Einlagerung - Datum der Einlagerung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_InStock_Date As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Einlagerung - Bearbeiter der Einlagerung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_InStock_User As Text

	''' <summary>
	''' LotOk and LotNotOkInStock split the stored quantity in two. Per the descriptions, one is the
	''' correct quantity and the other is the defective quantity that was still put into stock.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Einlagerung - Korrekte Menge' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_InStock_LotOk As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Qualitätsmanagement - Einlagerung - Defekte Menge die eingelagert wurde' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_QM_InStock_LotNotOkInStock As Text

	''' <summary>
	''' Text box captions begin here, in the same order as the label captions above. Each describes
	''' itself as the caption of a text field rather than of a label.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Qualitätsmanagement - Datum der Prüfung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_QM_Date As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Qualitätsmanagement - Bearbeiter der Prüfung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_QM_User As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Qualitätsmanagement - Lager' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_QM_Stock As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Qualitätsmanagement - Beanstandete Menge' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_QM_LotInClaim As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Qualitätsmanagement - Info zur Prüfung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_QM_Info As Text

	''' <summary>
	''' The InStock text box entries match the InStock labels. A new InStock field would need both
	''' an lbl_ and a txt_ property to keep the pairing.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Qualitätsmanagement - Datum der Einlagerung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_QM_InStock_Date As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Qualitätsmanagement - Bearbeiter der Einlagerung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_QM_InStock_User As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Qualitätsmanagement - Korrekte Menge' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_QM_InStock_LotOk As Text

	<Category("Article_QM")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Qualitätsmanagement - Einlagerung - Defekte Menge die eingelagert wurde' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_QM_InStock_LotNotOkInStock As Text

	''' <summary>
	''' Message entries are plain String instead of Text. This one is filed under "Function", so a
	''' grid shows it in another group than the other quality management messages. The Description
	''' joins two lines with vbNewLine. The second line tells editors that #return# in the text
	''' stands for a line break.
	''' </summary>
	<Category("Function")>
	<Description("Hier geben Sie die Nachricht für 'Artikel-Qualitätsmanagement - Löschen' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property msg_Article_QM_Delete As String
	''' <summary>
	''' Per its description, this message concerns an article recorded twice during quality
	''' management. Like every msg_ entry here, its description carries the same #return# line break
	''' instruction.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Nachricht für 'Artikel-Qualitätsmanagement - Artikel - Doppelte Artikelerfassung' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property msg_Article_QM_DoubleArticle As String

	''' <summary>
	''' Per its description, this import message is about establishing a connection to a mobile
	''' device.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Nachricht für 'Artikel-Qualitätsmanagement - Import - Nachricht um Verbindung zu mobilen Gerät herzustellen' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property msg_Article_QM_ConnectingMobileDevice As String

	''' <summary>
	''' Per its description, this import message reports that no Mobile-Center is installed.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Nachricht für 'Artikel-Qualitätsmanagement - Import - Nachricht das kein Mobile-Center installiert wurde' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property msg_Article_QM_NoMobileCenterInstalled As String

	''' <summary>
	''' Per its description, this message belongs to editing and concerns setting every article that
	''' was not counted to 0.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Nachricht für 'Artikel-Qualitätsmanagement - Bearbeitung - alle nicht gezählten Artikel auf 0 setzen' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property msg_Article_QM_SetArticle0 As String
	''' <summary>
	''' Per its description, this message is the info text for an Excel import in quality
	''' management.
	''' </summary>
	<Category("Article_QM")>
	<Description("Hier geben Sie die Nachricht für 'Artikel-Qualitätsmanagement - Import - Excel - Info' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property msg_Article_QM_ExcelImportInfo As String

#End Region

#Region "Article Production Information"

	''' <summary>
	''' Production information entries start here under "Article_ProductionInfo". Like the set
	''' dependencies button, this button caption is typed TextType.
	''' </summary>
	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Produktionsinformation' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property btn_Article_ProductionInfo As TextType

	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Produktionsinformation - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_ProductionInfo_Headline As Text

	''' <summary>
	''' Its description text is the same as the headline entry's, so in a grid's help pane the two
	''' can only be told apart by property name.
	''' </summary>
	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Produktionsinformation - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_ProductionInfo_Register As Text

	''' <summary>
	''' The label captions from here on cover one production step. Per their descriptions, they are
	''' work step, means of production, required time, step sequence, description and employee
	''' group.
	''' </summary>
	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Produktionsinformation - Arbeitsschritt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_ProductionInfo_WorkSteps As Text

	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Produktionsinformation - Produktions-Mittel' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_ProductionInfo_MeansOfProduction As Text

	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Produktionsinformation - benötigte Zeit' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_ProductionInfo_TimeSpan As Text

	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Produktionsinformation - Schrittfolge' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_ProductionInfo_Step As Text

	''' <summary>
	''' Description and UserGroup have label entries only. The txt_ entries below cover just
	''' WorkSteps, MeansOfProduction, TimeSpan and Step.
	''' </summary>
	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Produktionsinformation - Beschreibung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_ProductionInfo_Description As Text

	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Produktionsinformation - Mitarbeiter-Gruppe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property lbl_Article_ProductionInfo_UserGroup As Text

	''' <summary>
	''' Text box captions for production information follow the label order above. Each repeats its
	''' label's description wording, with "Textfeldes" in place of "Labels".
	''' </summary>
	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Produktionsinformation - Arbeitsschritt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_ProductionInfo_WorkSteps As Text

	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Produktionsinformation - Produktions-Mittel' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_ProductionInfo_MeansOfProduction As Text

	''' <summary>
	''' TimeSpan carries the caption for the required time, the same meaning as
	''' lbl_Article_ProductionInfo_TimeSpan.
	''' </summary>
	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Produktionsinformation - benötigte Zeit' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_ProductionInfo_TimeSpan As Text

	''' <summary>
	''' Step is the last entry of the production region. New production entries need Category
	''' "Article_ProductionInfo" to appear in this group.
	''' </summary>
	<Category("Article_ProductionInfo")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Produktionsinformation - Schrittfolge' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public overridable Property txt_Article_ProductionInfo_Step As Text

#End Region

#End Region

End Class
