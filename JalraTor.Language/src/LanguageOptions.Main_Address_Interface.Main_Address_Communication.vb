Partial Public Class LanguageOptions
Implements iLanguage_KanBan

#Region "Language_Options_Main_Address_Communication"

#Region "Language_Options_Main_Address_Communication_DetailInfo"

#Region "Language_Options_Main_Address_Communication_DetailInfo_Label"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - E-Mail Newsletter' ein.
    ''' </summary>
    ''' <value>Anzuzeigender Text für den Benutzer.</value>
    ''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
    <System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - E-Mail Newsletter' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Main_Address_Communication_EMailNewsletter As Language.Text
Get
' The getter hands out the stored Language.Text object itself, not a copy.
' Changing its contents through this property changes the caption for every reader
' of these options. The attribute above marks the property as Content, so a
' designer serializer writes the members of this object instead of assigning a new
' one. Those members are only written when the getter returns an instance.
Return Me._lbl_Main_Address_Communication_EMailNewsletter
End Get
Set(value As Language.Text)
' A Nothing assignment is dropped without error and the caption keeps its previous
' value. A property grid or loader that passes Nothing therefore cannot clear this
' caption this way.
If value IsNot Nothing Then
	' The reference is stored as passed in. The caller and these options then
	' share one object, so later edits made by the caller show up in this caption
	' as well.
	Me._lbl_Main_Address_Communication_EMailNewsletter = value
End If
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kommunikation - Telefon Standard' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kommunikation - Telefon Standard' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Main_Address_Communication_PhoneStandard As Language.Text
Get
' This caption shares the "Main_Address_Communication" category with the
' newsletter caption, so a property grid lists them together. The grid shows the
' Description attribute text, not the XML summary. The two are separate strings
' and both need editing when the wording changes.
Return Me._lbl_Main_Address_Communication_PhoneStandard
End Get
Set(value As Language.Text)
' This setter stores whatever it receives, Nothing included, so code that reads
' the phone caption has to cope with Nothing.
Me._lbl_Main_Address_Communication_PhoneStandard = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kommunikation - Handy Standard' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kommunikation - Handy Standard' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Main_Address_Communication_MobileStandard As Language.Text
Get
Return Me._lbl_Main_Address_Communication_MobileStandard
End Get
Set(value As Language.Text)
' Nothing is stored as given here as well. After such an assignment, the getter
' returns Nothing for the mobile caption.
Me._lbl_Main_Address_Communication_MobileStandard = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kommunikation - Fax Standard' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kommunikation - Fax Standard' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Main_Address_Communication_FaxStandard As Language.Text
Get
Return Me._lbl_Main_Address_Communication_FaxStandard
End Get
Set(value As Language.Text)
' The fax caption is stored as given, Nothing included, with no check before the
' assignment.
Me._lbl_Main_Address_Communication_FaxStandard = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kommunikation - E-Mail Standard' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kommunikation - E-Mail Standard' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Main_Address_Communication_EMailStandard As Language.Text
Get
Return Me._lbl_Main_Address_Communication_EMailStandard
End Get
Set(value As Language.Text)
' The e-mail caption is stored as given, Nothing included. This is unlike the
' newsletter caption above, which drops Nothing.
Me._lbl_Main_Address_Communication_EMailStandard = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kommunikation - Internet Standard' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Adresse - Kommunikation - Internet Standard' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Main_Address_Communication_InternetStandard As Language.Text
Get
Return Me._lbl_Main_Address_Communication_InternetStandard
End Get
Set(value As Language.Text)
' The internet caption is stored as given, Nothing included. The text-field
' captions that follow drop Nothing instead.
Me._lbl_Main_Address_Communication_InternetStandard = value
End Set
End Property

#End Region

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Kommunikations-Type' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Kommunikations-Type' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Communication_Type As Language.Text
Get
	' The text-field captions sit outside the label sub-region but keep the same
	' Category string. Regions only fold code in the editor, so only the Category
	' string decides where a property appears in the grid.
	Return Me._txt_Main_Address_Communication_Type
End Get
Set(ByVal value As Language.Text)
	' Nothing is ignored here, so a loader that passes Nothing for an absent entry
	' leaves the text already held in place.
	If value IsNot Nothing Then
		Me._txt_Main_Address_Communication_Type = value
	End If
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Land' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Land' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Communication_State As Language.Text
Get
	Return Me._txt_Main_Address_Communication_State
End Get
Set(ByVal value As Language.Text)
	' Same rule as the type caption: only a non-Nothing value replaces the stored
	' country caption.
	If value IsNot Nothing Then
		Me._txt_Main_Address_Communication_State = value
	End If
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Beschreibung' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Beschreibung' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Communication_Description As Language.Text
Get
	Return Me._txt_Main_Address_Communication_Description
End Get
Set(ByVal value As Language.Text)
	' A Nothing value leaves the description caption unchanged. An empty
	' Language.Text is still accepted and stored.
	If value IsNot Nothing Then
		Me._txt_Main_Address_Communication_Description = value
	End If
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Länder-Vorwahl' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Länder-Vorwahl' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Communication_StatePrefix As Language.Text
Get
	Return Me._txt_Main_Address_Communication_StatePrefix
End Get
Set(ByVal value As Language.Text)
	' Only the Nothing check guards this assignment. The content of the
	' Language.Text passed in is not inspected.
	If value IsNot Nothing Then
		Me._txt_Main_Address_Communication_StatePrefix = value
	End If
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Vorwahl' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Vorwahl' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Communication_Prefix As Language.Text
Get
	Return Me._txt_Main_Address_Communication_Prefix
End Get
Set(ByVal value As Language.Text)
	If value IsNot Nothing Then
		Me._txt_Main_Address_Communication_Prefix = value
	End If
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Communication_Hookup As Language.Text
Get
	Return Me._txt_Main_Address_Communication_Hookup
End Get
Set(ByVal value As Language.Text)
	If value IsNot Nothing Then
		' The stored object is shared with the caller, as with the other captions.
		Me._txt_Main_Address_Communication_Hookup = value
	End If
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss-Anzeige' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss-Anzeige' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Communication_HookupShow As Language.Text
Get
	Return Me._txt_Main_Address_Communication_HookupShow
End Get
Set(ByVal value As Language.Text)
	' Nothing leaves the display caption for the hookup unchanged. Any non-Nothing
	' object replaces the previous one outright.
	If value IsNot Nothing Then
		Me._txt_Main_Address_Communication_HookupShow = value
	End If
End Set
End Property

#End Region

#Region "Language_Options_Main_Address_Communication_MultiEntry"

#Region "Language_Options_Main_Address_Communication_MultiEntry_Label"

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss Telefon' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss Telefon' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Communication_HookupPhone As Language.Text
Get
	' The four hookup captions (phone, fax, e-mail, internet) follow one pattern.
	' Each is Overridable, so a derived options class can replace it. An override
	' that does not call the base setter also bypasses the Nothing check below.
	Return Me._txt_Main_Address_Communication_HookupPhone
End Get
Set(ByVal value As Language.Text)
	' Nothing is dropped here, so the phone hookup caption keeps its earlier
	' object.
	If value IsNot Nothing Then
		Me._txt_Main_Address_Communication_HookupPhone = value
	End If
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss Telefax' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss Telefax' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Communication_HookupFax As Language.Text
Get
	Return Me._txt_Main_Address_Communication_HookupFax
End Get
Set(ByVal value As Language.Text)
	' Nothing is dropped here, so the fax hookup caption keeps its earlier object.
	If value IsNot Nothing Then
		Me._txt_Main_Address_Communication_HookupFax = value
	End If
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss E-Mail' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss E-Mail' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Communication_HookupEMail As Language.Text
Get
	Return Me._txt_Main_Address_Communication_HookupEMail
End Get
Set(ByVal value As Language.Text)
	' Nothing is dropped here, so the e-mail hookup caption keeps its earlier
	' object.
	If value IsNot Nothing Then
		Me._txt_Main_Address_Communication_HookupEMail = value
	End If
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss Internet' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Communication")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Adresse - Kommunikation - Anschluss Internet' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Communication_HookupInternet As Language.Text
Get
	Return Me._txt_Main_Address_Communication_HookupInternet
End Get
Set(ByVal value As Language.Text)
	' Nothing is dropped here, so the internet hookup caption keeps its earlier
	' object.
	If value IsNot Nothing Then
		Me._txt_Main_Address_Communication_HookupInternet = value
	End If
End Set
End Property
#End Region
#End Region

#End Region

#Region "Language_Options_Main_Address_Interface"

#Region "Language_Options_Main_Address_Interface_AddressImport"
#Region "MainAddress_Interface_AddressImport"
''' <summary>
''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Adresse - Info zur Auswahl der Abgleich-Datei' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Adresse - Info zur Auswahl der Abgleich-Datei' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Main_Address_Interface_ImportFileSelection As Language.Text
Get
	' This property is filed under "Main_Address", not "Main_Address_Interface". A
	' property grid therefore shows it with the address settings rather than with
	' the interface texts further down. Moving it in the grid means changing the
	' Category string, not the surrounding region.
	Return Me._lbl_Main_Address_Interface_ImportFileSelection
End Get
Set(ByVal value As Language.Text)
	' A Nothing value leaves the file-selection info caption unchanged.
	If value IsNot Nothing Then
		Me._lbl_Main_Address_Interface_ImportFileSelection = value
	End If
End Set
End Property

''' <summary>
''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Adresse - Adressen Import-Datei' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Adresse - Adressen Import-Datei' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Main_Address_Interface_ImportFile As Language.Text
Get
	' This caption shares the "Main_Address" category with the file-selection
	' caption above.
	Return Me._txt_Main_Address_Interface_ImportFile
End Get
Set(ByVal value As Language.Text)
	' Only a non-Nothing object replaces the stored import-file caption.
	If value IsNot Nothing Then
		Me._txt_Main_Address_Interface_ImportFile = value
	End If
End Set
End Property
#End Region

#Region "Language_Options_Main_Address_Interface_AddressImport_WPF"
#Region "MainAddress_Interface_AddressImport_WPF"
#Region "MainAddress_Interface_AddressImport_WPF"
#Region "MainAddress_Interface_AddressImport_WPF_Label"
#Region "MainAddress_Interface_AddressImport_WPF_Label_Headline"
''' <summary>
''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Adressen-Abgleich' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Adressen-Abgleich' an.")>
Public Overridable Property LabelHeadline_MainAddressImport_1Normal As String
Get
' From here on the texts are plain Strings and carry no serialization-visibility
' attribute. A designer serializer therefore writes the string value itself under
' the default visibility. The setter below keeps Nothing and empty strings exactly
' as given.
Return Me.LabelHeadline_MainAddressImport_1Normal_Private
End Get
Set(value As String)
Me.LabelHeadline_MainAddressImport_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Adressen-Abgleich' an.
''' </summary>
''' <value>Anzuzeigender ToolTip Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten ToolTip Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Adressen-Abgleich' an.")>
Public Overridable Property LabelHeadline_MainAddressImport_3ToolTipNormal As String
Get
' The tooltip text has its own backing member. Setting the headline never changes
' the tooltip, and setting the tooltip never changes the headline.
Return Me.LabelHeadline_MainAddressImport_3ToolTipNormal_Private
End Get
Set(value As String)
Me.LabelHeadline_MainAddressImport_3ToolTipNormal_Private = value
End Set
End Property

#End Region
#End Region
#Region "MainAddress_Interface_AddressImport_WPF_ListView_Header"
''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Selektion' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Selektion' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressSelection_1Normal As String
Get
' This is the list-view header for the selection column. Like every header in this
' region, it is stored verbatim with no trimming or check for Nothing.
Return Me.ListViewHeadline_MainAddressImportMainAddressSelection_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressSelection_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Matchcode' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Matchcode' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressMatchCode_1Normal As String
Get
' The matchcode header is stored verbatim. An empty string is accepted and kept as
' the header text.
Return Me.ListViewHeadline_MainAddressImportMainAddressMatchCode_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressMatchCode_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Firmenname 1' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Firmenname 1' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressCompanyName1_1Normal As String
Get
' The three company-name headers (1, 2 and 3) are independent values. Editing one
' in the grid leaves the other two as they were.
Return Me.ListViewHeadline_MainAddressImportMainAddressCompanyName1_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressCompanyName1_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Firmenname 2' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Firmenname 2' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressCompanyName2_1Normal As String
Get
Return Me.ListViewHeadline_MainAddressImportMainAddressCompanyName2_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressCompanyName2_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Firmenname 3' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Firmenname 3' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressCompanyName3_1Normal As String
Get
Return Me.ListViewHeadline_MainAddressImportMainAddressCompanyName3_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressCompanyName3_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Strasse' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Strasse' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressStreet_1Normal As String
Get
' The street header is stored verbatim, Nothing included.
Return Me.ListViewHeadline_MainAddressImportMainAddressStreet_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressStreet_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen PLZ' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen PLZ' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressPostCode_1Normal As String
Get
' The post-code header is stored verbatim, Nothing included.
Return Me.ListViewHeadline_MainAddressImportMainAddressPostCode_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressPostCode_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Ort' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen Ort' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressCity_1Normal As String
Get
Return Me.ListViewHeadline_MainAddressImportMainAddressCity_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressCity_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Kunden-Art' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Kunden-Art' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressCustomerMainType_1Normal As String
Get
' The customer-type header is stored as given. No link to the customer-number
' header below exists in this code.
Return Me.ListViewHeadline_MainAddressImportMainAddressCustomerMainType_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressCustomerMainType_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Kunden-Nummer' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Kunden-Nummer' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressCustomerNumber_1Normal As String
Get
Return Me.ListViewHeadline_MainAddressImportMainAddressCustomerNumber_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressCustomerNumber_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Debitor-Nummer' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Debitor-Nummer' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressDebitorNumber_1Normal As String
Get
' The debitor-number header is stored verbatim, Nothing included.
Return Me.ListViewHeadline_MainAddressImportMainAddressDebitorNumber_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressDebitorNumber_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Telefon' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Telefon' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressPhone_1Normal As String
Get
' The phone, fax, e-mail and internet headers of the import list are separate from
' the Language.Text captions of the communication screens above. Changing one set
' does not affect the other.
Return Me.ListViewHeadline_MainAddressImportMainAddressPhone_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressPhone_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Telefax' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Telefax' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressFax_1Normal As String
Get
Return Me.ListViewHeadline_MainAddressImportMainAddressFax_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressFax_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - E-Mail' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - E-Mail' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressEMail_1Normal As String
Get
Return Me.ListViewHeadline_MainAddressImportMainAddressEMail_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressEMail_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Internet' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Internet' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressInternet_1Normal As String
Get
Return Me.ListViewHeadline_MainAddressImportMainAddressInternet_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressInternet_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Partner' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Partner' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressContactPerson_1Normal As String
Get
' The contact-person header is stored verbatim, Nothing included.
Return Me.ListViewHeadline_MainAddressImportMainAddressContactPerson_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressContactPerson_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Funktion' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Funktion' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressFunction_1Normal As String
Get
Return Me.ListViewHeadline_MainAddressImportMainAddressFunction_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressFunction_1Normal_Private = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Gesellschaft-Art' an.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Anzeigeoption - Adressen - Gesellschaft-Art' an.")>
Public Overridable Property ListViewHeadline_MainAddressImportMainAddressCorporationForm_1Normal As String
Get
' The corporation-form header is stored verbatim. It is the last of the list-view
' headers in this region.
Return Me.ListViewHeadline_MainAddressImportMainAddressCorporationForm_1Normal_Private
End Get
Set(value As String)
Me.ListViewHeadline_MainAddressImportMainAddressCorporationForm_1Normal_Private = value
End Set
End Property

#End Region

#Region "MainAddress_Interface_AddressImport_WPF_MsgBox"

#End Region

#Region "MainAddress_Interface_AddressImport_WPF_Message"

''' <summary>
''' Hier geben Sie die Nachricht für ein 'Inkorrektes Datei-Format (Kein Land zuzuordnen) der zu Importierenden Adress-Datei' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für ein 'Inkorrektes Datei-Format (Kein Land zuzuordnen) der zu Importierenden Adress-Datei' ein.")>
Public Overridable Property Message_MainAddressImportStateError As String
Get
' This message is meant for an import file where no country can be assigned. It is
' stored verbatim with no trimming or check, so a caller showing it should not
' assume text is present.
Return Me.Message_MainAddressImportStateError_Private
End Get
Set(value As String)
Me.Message_MainAddressImportStateError_Private = value
End Set
End Property

#End Region
#End Region
#End Region
#End Region
#End Region

#Region "Language_Options_Main_Address_Interface_MultiEntry"

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Format-Beschreibung - Überschrift' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Format-Beschreibung - Überschrift' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Interface_DataFormatDescription_Headline As String
Get
	' The data-interface messages are Strings and take any value, Nothing and
	' empty included. Code that displays one has to handle Nothing itself.
	Return Me._msg_Interface_DataFormatDescription_Headline
End Get
Set(ByVal value As String)
	Me._msg_Interface_DataFormatDescription_Headline = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Format-Beschreibung - Feld' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Format-Beschreibung - Feld' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Interface_DataFormatDescription_Field As String
Get
	' This message is stored apart from the headline message above. The two are
	' set and read independently.
	Return Me._msg_Interface_DataFormatDescription_Field
End Get
Set(ByVal value As String)
	Me._msg_Interface_DataFormatDescription_Field = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Präfix - fehlender Eintrag für Präfix' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Präfix - fehlender Eintrag für Präfix' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Main_Address_Interface_MissingPrefix As String
Get
' The interface messages for a missing entry are stored as given. None of these
' setters checks for Nothing or empty text.
Return Me._msg_Main_Address_Interface_MissingPrefix
End Get
Set(ByVal value As String)
Me._msg_Main_Address_Interface_MissingPrefix = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Selektion - fehlender Eintrag für Selektion' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Selektion - fehlender Eintrag für Selektion' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Main_Address_Interface_MissingSelection As String
Get
Return Me._msg_Main_Address_Interface_MissingSelection
End Get
Set(ByVal value As String)
Me._msg_Main_Address_Interface_MissingSelection = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Telefon-Type - fehlender Eintrag für Telefon' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Telefon-Type - fehlender Eintrag für Telefon' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Main_Address_Interface_MissingPhoneType As String
Get
' The phone, mobile, fax, e-mail and internet type messages are separate values. A
' caption left unset for one kind does not fall back to another in this code.
Return Me._msg_Main_Address_Interface_MissingPhoneType
End Get
Set(ByVal value As String)
Me._msg_Main_Address_Interface_MissingPhoneType = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Handy-Type - fehlender Eintrag für Handy' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Handy-Type - fehlender Eintrag für Handy' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Main_Address_Interface_MissingMobileType As String
Get
Return Me._msg_Main_Address_Interface_MissingMobileType
End Get
Set(ByVal value As String)
Me._msg_Main_Address_Interface_MissingMobileType = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Fax-Type - fehlender Eintrag für Fax' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Fax-Type - fehlender Eintrag für Fax' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Main_Address_Interface_MissingFaxType As String
Get
Return Me._msg_Main_Address_Interface_MissingFaxType
End Get
Set(ByVal value As String)
Me._msg_Main_Address_Interface_MissingFaxType = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - EMail-Type - fehlender Eintrag für EMail' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - EMail-Type - fehlender Eintrag für EMail' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Main_Address_Interface_MissingEMailType As String
Get
Return Me._msg_Main_Address_Interface_MissingEMailType
End Get
Set(ByVal value As String)
Me._msg_Main_Address_Interface_MissingEMailType = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Internet-Type - fehlender Eintrag für Internet' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Internet-Type - fehlender Eintrag für Internet' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Main_Address_Interface_MissingInternetType As String
Get
Return Me._msg_Main_Address_Interface_MissingInternetType
End Get
Set(ByVal value As String)
Me._msg_Main_Address_Interface_MissingInternetType = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Telefon-Type - fehlender Eintrag für Telefon Ansprechpartner' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Telefon-Type - fehlender Eintrag für Telefon Ansprechpartner' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Main_Address_Interface_MissingPhoneCPType As String
Get
' The three messages whose names end in CPType are kept apart from the plain type
' messages of the same kind. Each can therefore be worded on its own.
Return Me._msg_Main_Address_Interface_MissingPhoneCPType
End Get
Set(ByVal value As String)
Me._msg_Main_Address_Interface_MissingPhoneCPType = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Handy-Type - fehlender Eintrag für Handy Ansprechpartner' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Handy-Type - fehlender Eintrag für Handy Ansprechpartner' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Main_Address_Interface_MissingMobileCPType As String
Get
Return Me._msg_Main_Address_Interface_MissingMobileCPType
End Get
Set(ByVal value As String)
Me._msg_Main_Address_Interface_MissingMobileCPType = value
End Set
End Property

''' <summary>
''' Hier geben Sie die Nachricht für 'Daten-Schnittstelle - FaxCP-Type - fehlender Eintrag für Fax Ansprechpartner' ein.
''' </summary>
''' <value>Anzuzeigender Text für den Benutzer.</value>
''' <returns>Liefert den eingestellten Text welcher für die Anzeige genutzt werden soll.</returns>
<System.ComponentModel.Category("Main_Address_Interface")>
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - FaxCP-Type - fehlender Eintrag für Fax Ansprechpartner' ein.")>
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
Public Overridable Property msg_Main_Address_Interface_MissingFaxCPType As String
Get
' This is the last message of the region and is stored verbatim like the others,
' Nothing included.
Return Me._msg_Main_Address_Interface_MissingFaxCPType
End Get
Set(ByVal value As String)
Me._msg_Main_Address_Interface_MissingFaxCPType = value
End Set
End Property

#End Region

#End Region

End Class
