' Declares part of LanguageOptions: the localisable captions, tooltips and messages for the
' document sum input and the image, info, notice, statistic and main-type screens. Each one is an
' Overridable property, so a derived class can supply its own value. The ComponentModel attributes
' control how a property grid groups and describes each entry. For Text and TextType values they
' also tell the designer serializer to write out the object's contents rather than a reference.
' Three storage styles are mixed here, and no property reads another, so they can be assigned in
' any order.
#Region "Imports"

Imports System.ComponentModel
Imports DevExpress.CodeParser

Imports DevExpress.Data
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTab
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraVerticalGrid

Imports CSStructuredText
Imports JalraTor.FileSystem
Imports CSDatabase
Imports CSDatabaseStandard
Imports CSEnumeration
Imports CSMathParser
Imports CSStringClasses
Imports CSTime
Imports CSV_Module
Imports CSInputTypes
Imports CSCustomerTypes
Imports CSAgentTypes
Imports CSAgent2Types
Imports CSAgent3Types
Imports CSAssociationTypes
Imports CSUserTypes
Imports CSDataSetTypes
Imports CSDistributorTypes
Imports CSProducerTypes
Imports CSObjectTypes
Imports CSArticleTypes
Imports CSBookingCredentialTypes
Imports CSBookingItemTypes
Imports CSInvoiceDataTypes
Imports CSCancellationReasonTypes
Imports CSAfterDisposedQueryTypes
Imports CSInvoiceCorrectedTypes

#End Region ' Imports

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region "Language Text"

#Region "Main_Document"

	''' <summary>
	''' Auto-implemented property with no setter logic. Whatever is assigned is stored, including
	''' Nothing, and a later read returns exactly that. This holds for every auto-implemented Text
	''' and TextType property in this file.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Rabatt-Summe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_SumInput_AllowanceSum As Text

	''' <summary>
	''' The agency provision comes as a pair: this one captions the percentage field and the next
	''' one captions the resulting sum. Keep both in step when the wording changes.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Agenturprovision in Prozent' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_SumInput_AgencyProvisionPercent As Text

	''' <summary>
	''' Sum counterpart of the agency percentage caption above. Like the other auto-implemented
	''' properties here, it has no default value of its own.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Agentur-Provision Summe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_SumInput_AgencyProvisionSum As Text

	''' <summary>
	''' The agent, Agent2 and Agent3 provision captions form three percent/sum pairs. Their
	''' Description texts are identical, so in a property grid only the property names tell them
	''' apart.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Provision in Prozent' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_SumInput_AgentProvisionPercent As Text

	''' <summary>
	''' Sum caption for the first agent pair. Its help text is repeated word for word on the Agent2
	''' and Agent3 sum properties.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Vertreter-Provision Summe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_SumInput_AgentProvisionSum As Text

	''' <summary>
	''' Percent caption for the Agent2 pair. It shares its Description with the agent and Agent3
	''' percent captions.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Provision in Prozent' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_SumInput_Agent2ProvisionPercent As Text

	''' <summary>
	''' Sum caption for the Agent2 pair. It is stored without any check, like its neighbours.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Vertreter-Provision Summe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_SumInput_Agent2ProvisionSum As Text

	''' <summary>
	''' Percent caption for the Agent3 pair. Its help text is identical to the other two percent
	''' captions.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Provision in Prozent' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_SumInput_Agent3ProvisionPercent As Text

	''' <summary>
	''' Sum caption for the Agent3 pair. It is the last of the three agent pairs.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Vertreter-Provision Summe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_SumInput_Agent3ProvisionSum As Text

	''' <summary>
	''' Net-sum caption. It closes the Main_Document group of sum-input captions.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Summen-Eingabe - Netto-Summe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_SumInput_NetSum As Text

#End Region ' Main_Document

#Region "Main_Image"

	''' <summary>
	''' Button captions in this file use TextType, while field and label captions use Text. Keep
	''' that split when adding a new button or label.
	''' </summary>
	<Category("Main_Image")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz - Bild-Material' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_Main_Image As TextType

	''' <summary>
	''' Explicit property whose setter refuses Nothing. For example, after assigning a Text object
	''' and then Nothing, the getter still returns that first object.
	''' </summary>
	<Category("Main_Image")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz - Bilder - Bild-Name' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Image_Name As Text
		Get
			Return _txt_Main_Image_Name
		End Get
		Set(value As Text)
			' Returning early instead of storing means a null from the designer or from code never
			' clears an existing caption. The backing field simply keeps its earlier value.
			If value Is Nothing Then Return
			_txt_Main_Image_Name = value
		End Set
	End Property

	''' <summary>
	''' The Category string is "Main Image" with a space rather than the underscore used above. A
	''' property grid groups by exact string, so this entry appears under its own heading.
	''' </summary>
	<Category("Main Image")>
	<Description("Hier geben Sie die Nachricht einer Message-Box für das Löschen eines Bildes ein.")>
	Public Overridable Property MessageBoxDataSetMainImageDelete As String
		Get
			Return MessageBoxDataSetMainImageDelete_Private
		End Get
		Set(ByVal value As String)
			' String properties have no null check. Assigning Nothing stores Nothing, and the
			' getter returns it unchanged.
			MessageBoxDataSetMainImageDelete_Private = value
		End Set
	End Property

#End Region ' Main_Image

#Region "Main_Info"

	''' <summary>
	''' Caption for the info button. It is auto-implemented, so it is stored without checks.
	''' </summary>
	<Category("Main_Info")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Info' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_Main_Info As TextType

	''' <summary>
	''' This headline caption and the tooltip below carry the Category "Article_LongText". The
	''' attribute, not the surrounding region, decides where they are listed in a property grid.
	''' </summary>
	<Category("Article_LongText")>
	<Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Informationen' an.")>
	Public Overridable Property LabelHeadline_MainInfo_1Normal As String
		Get
			Return LabelHeadline_MainInfo_1Normal_Private
		End Get
		Set(ByVal value As String)
			LabelHeadline_MainInfo_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Tooltip half of the _1Normal/_3ToolTipNormal headline pair. The same naming pattern recurs
	''' for the notice, statistic and statistic-selection headlines.
	''' </summary>
	<Category("Article_LongText")>
	<Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Informationen' an.")>
	Public Overridable Property LabelHeadline_MainInfo_3ToolTipNormal As String
		Get
			Return LabelHeadline_MainInfo_3ToolTipNormal_Private
		End Get
		Set(ByVal value As String)
			LabelHeadline_MainInfo_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Label caption for the info text, with the same null-ignoring setter as txt_Main_Image_Name.
	''' </summary>
	<Category("Main_Info")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Info - Information' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Info_Text As Text
		Get
			Return _lbl_Main_Info_Text
		End Get
		Set(value As Text)
			' A Nothing value is discarded, so the previous label caption survives.
			If value Is Nothing Then Return
			_lbl_Main_Info_Text = value
		End Set
	End Property

	''' <summary>
	''' Caption for the info text field. Because the setter ignores Nothing, clearing it needs a
	''' new, empty Text object rather than Nothing.
	''' </summary>
	<Category("Main_Info")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Info - Information' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Info_Text As Text
		Get
			Return _txt_Main_Info_Text
		End Get
		Set(value As Text)
			' The guard keeps the existing caption whenever Nothing is passed in.
			If value Is Nothing Then Return
			_txt_Main_Info_Text = value
		End Set
	End Property

	''' <summary>
	''' Delete message for info entries. It is also grouped under "Article_LongText", and it is
	''' stored as a plain String with no null check.
	''' </summary>
	<Category("Article_LongText")>
	<Description("Hier geben Sie die Nachricht für das Löschen von Informationen ein.")>
	Public Overridable Property Message_MainInfoDelete As String
		Get
			Return Message_MainInfoDelete_Private
		End Get
		Set(ByVal value As String)
			Message_MainInfoDelete_Private = value
		End Set
	End Property

#End Region ' Main_Info

#Region "Main_Notice"

	''' <summary>
	''' Caption for the notice button. The notice members mirror the info members: a button, a
	''' headline and tooltip pair, a label, a text field and a delete message.
	''' </summary>
	<Category("Main_Notice")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Notiz' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_Main_Notice As TextType

	''' <summary>
	''' Headline caption for notes. Unlike its info counterpart, it is listed under the
	''' "Main_Notice" category.
	''' </summary>
	<Category("Main_Notice")>
	<Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Notizen' an.")>
	Public Overridable Property LabelHeadline_MainNotice_1Normal As String
		Get
			Return LabelHeadline_MainNotice_1Normal_Private
		End Get
		Set(ByVal value As String)
			LabelHeadline_MainNotice_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Tooltip paired with the notes headline above. It is a plain String, so Nothing is accepted
	''' and returned.
	''' </summary>
	<Category("Main_Notice")>
	<Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Notizen' an.")>
	Public Overridable Property LabelHeadline_MainNotice_3ToolTipNormal As String
		Get
			Return LabelHeadline_MainNotice_3ToolTipNormal_Private
		End Get
		Set(ByVal value As String)
			LabelHeadline_MainNotice_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Label caption for the notice text. It uses the same null-ignoring setter as the other
	''' explicit Text properties.
	''' </summary>
	<Category("Main_Notice")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Notice - Notiz' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Notice_Text As Text
		Get
			Return _lbl_Main_Notice_Text
		End Get
		Set(value As Text)
			' Nothing leaves the earlier label caption in place.
			If value Is Nothing Then Return
			_lbl_Main_Notice_Text = value
		End Set
	End Property

	''' <summary>
	''' Caption for the notice text field. Assigning Nothing here has no effect.
	''' </summary>
	<Category("Main_Notice")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Notiz - Notiz' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Notice_Text As Text
		Get
			Return _txt_Main_Notice_Text
		End Get
		Set(value As Text)
			' Only a non-null Text replaces the stored caption.
			If value Is Nothing Then Return
			_txt_Main_Notice_Text = value
		End Set
	End Property

	''' <summary>
	''' Delete message for notes. Any value, including Nothing, goes straight to the backing field.
	''' </summary>
	<Category("Main_Notice")>
	<Description("Hier geben Sie die Nachricht für das Löschen von Notizen ein.")>
	Public Overridable Property Message_MainNoticeDelete As String
		Get
			Return Message_MainNoticeDelete_Private
		End Get
		Set(ByVal value As String)
			Message_MainNoticeDelete_Private = value
		End Set
	End Property

#End Region ' Main_Notice

#Region "Main_Statistic"

	''' <summary>
	''' Caption for the statistic button. The two TextType captions that follow belong to the same
	''' statistic screen.
	''' </summary>
	<Category("Main_Statistic")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Statistik' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_Main_Statistic As TextType

	''' <summary>
	''' Caption for the map variant of the statistic button.
	''' </summary>
	<Category("Main_Statistic")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Statistik MAP' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_Main_StatisticMap As TextType

	''' <summary>
	''' Its Description matches btn_Main_Statistic word for word, so only the property name
	''' separates the two in a property grid.
	''' </summary>
	<Category("Main_Statistic")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Statistik' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_Main_Statistic_Show As TextType

#Region "MainStatistic"

	''' <summary>
	''' The members from here on use the Category "MainStatistic", without an underscore. They form
	''' their own group, apart from the three "Main_Statistic" button captions above.
	''' </summary>
	<Category("MainStatistic")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Statistik-Typ - Auswahlbox - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_StatisticCharacter_Selection_Headline As Text

	''' <summary>
	''' Headline caption for the statistic screen. It pairs with the tooltip below.
	''' </summary>
	<Category("MainStatistic")>
	<Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Statistik' an.")>
	Public Overridable Property LabelHeadline_MainStatistic_1Normal As String
		Get
			Return LabelHeadline_MainStatistic_1Normal_Private
		End Get
		Set(ByVal value As String)
			LabelHeadline_MainStatistic_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Tooltip for the statistic headline. It is a plain String with no null check.
	''' </summary>
	<Category("MainStatistic")>
	<Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Statistik' an.")>
	Public Overridable Property LabelHeadline_MainStatistic_3ToolTipNormal As String
		Get
			Return LabelHeadline_MainStatistic_3ToolTipNormal_Private
		End Get
		Set(ByVal value As String)
			LabelHeadline_MainStatistic_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Headline caption for the statistic selection area. It is a second _1Normal/_3ToolTipNormal
	''' pair, distinct from the statistic headline.
	''' </summary>
	<Category("MainStatistic")>
	<Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Statistik-Auswahl' an.")>
	Public Overridable Property LabelHeadline_MainStatisticSelection_1Normal As String
		Get
			Return LabelHeadline_MainStatisticSelection_1Normal_Private
		End Get
		Set(ByVal value As String)
			LabelHeadline_MainStatisticSelection_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Tooltip for the statistic selection headline. It is stored exactly as assigned.
	''' </summary>
	<Category("MainStatistic")>
	<Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Statistik-Auswahl' an.")>
	Public Overridable Property LabelHeadline_MainStatisticSelection_3ToolTipNormal As String
		Get
			Return LabelHeadline_MainStatisticSelection_3ToolTipNormal_Private
		End Get
		Set(ByVal value As String)
			LabelHeadline_MainStatisticSelection_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region ' MainStatistic

#End Region ' Main_Statistic

#Region "MainType"

	''' <summary>
	''' Caption for the main-type button. It starts the main-type captions, which are all
	''' auto-implemented Text or TextType properties.
	''' </summary>
	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_MainType As TextType

	''' <summary>
	''' General headline label for the main-type screen.
	''' </summary>
	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Headline As Text

	''' <summary>
	''' Headline label for the register listing.
	''' </summary>
	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Branche - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Headline_Register As Text

	''' <summary>
	''' Headline label for the search listing. It is followed by one more specific search headline
	''' per kind of master record.
	''' </summary>
	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Headline_Search As Text

#Region "Search MainType Grid"

	''' <summary>
	''' The search headlines cover customer, distributor, agent, association, user, producer, object
	''' and article, eight in total. A new kind of master record needs its own entry here.
	''' </summary>
	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Kunden-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Customer_Headline_Search As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Lieferant-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Distributor_Headline_Search As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Vertreter-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Agent_Headline_Search As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Verband-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Association_Headline_Search As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Mitarbeiter-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_User_Headline_Search As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Hersteller-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Producer_Headline_Search As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Objekt-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Object_Headline_Search As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Artikel-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Article_Headline_Search As Text

#End Region ' Search MainType Grid

#Region "Selection MainType Grid"

	''' <summary>
	''' The selection headlines repeat the search list without an article entry, so there are seven.
	''' Their Description texts match the search ones, so the property name suffix is what
	''' distinguishes them.
	''' </summary>
	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Kunden-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Customer_Headline_Selction As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Lieferanten-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Distributor_Headline_Selction As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Vertreter-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Agent_Headline_Selction As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Verband-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Association_Headline_Selction As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Mitarbeiter-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_User_Headline_Selction As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Hersteller-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Producer_Headline_Selction As Text

	<Category("MainType")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Art - Objekt-Art - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainType_Object_Headline_Selction As Text

#End Region ' Selection MainType Grid

#End Region ' MainType

#End Region ' Language Text

End Class
