' Stores a style sheet's visual settings as plain properties: images for the shop editor, the
' briefcase, country flags, phone overlays and the filter selection box, plus that box's colours
' and font. Each property reads and writes its own private backing field, with no validation,
' conversion, copying or change notification, so the class only holds values that other code fills
' and reads. Category and Description attributes serve a PropertyGrid, which groups entries by
' category name and shows the German description as help text. No order of calls is required: any
' property may be set or read at any time. An unassigned property yields Nothing for images and
' fonts, or Color.Empty for colours.
Imports System.Drawing.Design
Imports System.ComponentModel

Partial Public Class StyleSheetOptions
#Region "Editors"
#Region "ShopEditor"
    ''' <summary>
    ''' Backing field for the preview image. A PropertyGrid edits Image-typed properties with the
    ''' editor that the Image type declares for itself, which lets the user pick an image file.
    ''' Whatever the grid or code assigns ends up here.
    ''' </summary>
    Private _img_ShopEditor_Preview As Image
    ''' <summary>
    ''' Gibt das Bild das für Vorschau im Shop genutzt wird zurück.
    ''' </summary>
    <Description("Bitte wählen Sie ein Bild für 'Shop-Editor - Vorschau' aus."), Category("ShopEditor")>
    Public Property img_ShopEditor_Preview As Image
        Get
            ' Returns Nothing until an image has been assigned; the constructor assigns a blank
            ' placeholder, and a loaded style file may hold its own image or Nothing.
            Return _img_ShopEditor_Preview
        End Get
        Set(value As Image)
            ' Stores the reference as given, with no null check and no size check. The caller's
            ' Image object and this property are therefore the same instance. If that image is
            ' disposed elsewhere, the getter returns a disposed object. Assigning a new image here
            ' does not dispose the previous one, so disposal stays with the code that created it.
            _img_ShopEditor_Preview = value
        End Set
    End Property
    ''' <summary>
    ''' Plain offer image. The bordered variant below is a separate field, and neither property
    ''' falls back to the other when it holds Nothing.
    ''' </summary>
    Private _img_ShopEditor_TypeOffer As Image
    ''' <summary>
    ''' Gibt das Bild das für Angebote im Shop genutzt wird zurück.
    ''' </summary>
    <Description("Bitte wählen Sie ein Bild für 'Shop-Editor - Angebot' aus."), Category("ShopEditor")>
    Public Property img_ShopEditor_TypeOffer As Image
        Get
            ' No default or substitute is supplied here, so code that draws this image must test
            ' for Nothing itself.
            Return _img_ShopEditor_TypeOffer
        End Get
        Set(value As Image)
            _img_ShopEditor_TypeOffer = value
        End Set
    End Property
    ''' <summary>
    ''' Image for offer controls with their own border, according to the Description. It is
    ''' independent of img_ShopEditor_TypeOffer, and nothing requires the two images to match in
    ''' size or content.
    ''' </summary>
    Private _img_ShopEditor_TypeOfferWithBorder As Image
    ''' <summary>
    ''' Gibt das Bild das für Angebote im Shop das mit eigenem Rahmen genutzt wird zurück.
    ''' </summary>
    <Description("Bitte wählen Sie ein Bild für 'Shop-Editor - Angebot (Control mit Umrandung)' aus."), Category("ShopEditor")>
    Public Property img_ShopEditor_TypeOfferWithBorder As Image
        Get
            Return _img_ShopEditor_TypeOfferWithBorder
        End Get
        Set(value As Image)
            _img_ShopEditor_TypeOfferWithBorder = value
        End Set
    End Property
    ''' <summary>
    ''' Unlike its siblings, this name starts with a capital I. Code that finds the property through
    ''' case-sensitive reflection must use the spelling Img_ShopEditor_ShoppingBasket exactly.
    ''' </summary>
    Private _Img_ShopEditor_ShoppingBasket As Image
    ''' <summary>
    ''' Gibt das Bild das für den Elementyp 'Warenkorb' angezeigt werden soll zurück
    ''' </summary>
    <Description("Bitte wählen Sie ein Bild als Icon für den Elementyp 'Warenkorb' aus."), Category("ShopEditor")>
    Public Property Img_ShopEditor_ShoppingBasket As Image
        Get
            Return _Img_ShopEditor_ShoppingBasket
        End Get
        Set(value As Image)
            ' Plain assignment. Setting the basket icon has no effect on the other ShopEditor
            ' images.
            _Img_ShopEditor_ShoppingBasket = value
        End Set
    End Property
#End Region
#Region "CS_Briefcase"

    ''' <summary>
    ''' The Description asks for a 16 by 16 pixel icon, but the setter accepts any size, so a 64 by
    ''' 64 image reaches readers unchanged. In the grid this property appears under the category
    ''' Briefcase. The region name CS_Briefcase only folds code in the editor and does not exist at
    ''' runtime.
    ''' </summary>
    Private _img_BriefcaseMailattachment As Image
    ''' <summary>
    ''' Gibt das Bild welches für anzeige für Mailanhänge in einem Briefkorb genutzt soll.
    ''' </summary>
    <Description("Bitte wählen Sie ein Icon (16px x 16px) aus, welches einen Emailanhang darstellt"), Category("Briefcase")>
    Public Property img_BriefcaseMailattachment As Image
        Get
            Return _img_BriefcaseMailattachment
        End Get
        Set(value As Image)
            _img_BriefcaseMailattachment = value
        End Set
    End Property

#End Region
#End Region
#Region "Common"
#Region "EDI_State"
    ''' <summary>
    ''' First of twenty flag fields, one per country. Each suffix is the country's two-letter ISO
    ''' 3166-1 code, for example BE for Belgium. The fields follow the alphabetical order of the
    ''' German country names, not of the codes. A PropertyGrid that sorts alphabetically lists them
    ''' by property name instead, so img_EDI_State_AT comes first there.
    ''' </summary>
    Private _img_EDI_State_BE As Image
    ''' <summary>
    ''' Gibt das Bild welches Belgien symbolisiert zurück.
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Belgien repräsentiert")>
    Public Property img_EDI_State_BE As Image
        Get
            ' Returns the flag exactly as stored. The 16 by 12 pixel size named in the Description
            ' is a request to whoever picks the image, not a check, so a 32 by 24 image comes back
            ' at 32 by 24.
            Return _img_EDI_State_BE
        End Get
        Set(value As Image)
            ' Accepts Nothing as well as any image. There is no fallback flag, so a country whose
            ' field stays Nothing has no picture to show.
            _img_EDI_State_BE = value
        End Set
    End Property
    ''' <summary>
    ''' Declared right after Belgium because Bulgarien follows Belgien in German. The pattern of
    ''' field, summary, attributes and pass-through property repeats unchanged for every country.
    ''' </summary>
    Private _img_EDI_State_BG As Image
    ''' <summary>
    ''' Gibt das Bild welches Bulgarien symbolisiert zurück.
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Bulgarien repräsentiert")>
    Public Property img_EDI_State_BG As Image
        Get
            Return _img_EDI_State_BG
        End Get
        Set(value As Image)
            _img_EDI_State_BG = value
        End Set
    End Property
    ''' <summary>
    ''' Dänemark sorts before Deutschland in German. That is why DK comes before DE here, although
    ''' DE would come first by code.
    ''' </summary>
    Private _img_EDI_State_DK As Image
    ''' <summary>
    ''' Gibt das Bild welches Dänemark symbolisiert zurück.
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Dänemark repräsentiert")>
    Public Property img_EDI_State_DK As Image
        Get
            Return _img_EDI_State_DK
        End Get
        Set(value As Image)
            _img_EDI_State_DK = value
        End Set
    End Property
    ''' <summary>
    ''' Same Category as every flag. In the grid the flags differ only by property name and by the
    ''' country named in the help text.
    ''' </summary>
    Private _img_EDI_State_DE As Image
    ''' <summary>
    ''' Gibt das Bild welches Deutschland symbolisiert zurück.
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Deutschland repräsentiert")>
    Public Property img_EDI_State_DE As Image
        Get
            Return _img_EDI_State_DE
        End Get
        Set(value As Image)
            _img_EDI_State_DE = value
        End Set
    End Property
    ''' <summary>
    ''' Finland follows the German ordering (Finnland before Frankreich). Changing this flag leaves
    ''' all other flags untouched, because each country has its own field.
    ''' </summary>
    Private _img_EDI_State_FI As Image
    ''' <summary>
    ''' Gibt das Bild welches Finnland symbolisiert zurück.
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Finnland repräsentiert")>
    Public Property img_EDI_State_FI As Image
        Get
            Return _img_EDI_State_FI
        End Get
        Set(value As Image)
            _img_EDI_State_FI = value
        End Set
    End Property
    ''' <summary>
    ''' Like the others, this property holds one image reference and nothing more. No mapping from
    ''' country code to image exists in this class.
    ''' </summary>
    Private _img_EDI_State_FR As Image
    ''' <summary>
    ''' Gibt das Bild welches Frankreich symbolisiert zurück.
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Frankreich repräsentiert")>
    Public Property img_EDI_State_FR As Image
        Get
            Return _img_EDI_State_FR
        End Get
        Set(value As Image)
            _img_EDI_State_FR = value
        End Set
    End Property
    ''' <summary>
    ''' Griechenland sorts before Großbritannien because i comes before o at the third letter. That
    ''' is why GR is declared before GB.
    ''' </summary>
    Private _img_EDI_State_GR As Image
    ''' <summary>
    ''' Gibt das Bild welches Griechenland symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Griechenland repräsentiert")>
    Public Property img_EDI_State_GR As Image
        Get
            Return _img_EDI_State_GR
        End Get
        Set(value As Image)
            _img_EDI_State_GR = value
        End Set
    End Property
    ''' <summary>
    ''' The code here is GB, the ISO 3166-1 code, and the property name uses it as written. Code
    ''' that builds property names from country codes must use GB for this entry.
    ''' </summary>
    Private _img_EDI_State_GB As Image
    ''' <summary>
    ''' Gibt das Bild welches Grossbritanien symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Großbritannien repräsentiert")>
    Public Property img_EDI_State_GB As Image
        Get
            Return _img_EDI_State_GB
        End Get
        Set(value As Image)
            _img_EDI_State_GB = value
        End Set
    End Property
    ''' <summary>
    ''' Irland comes after Großbritannien and before Italien in the German ordering. Its getter and
    ''' setter behave exactly like every other flag's.
    ''' </summary>
    Private _img_EDI_State_IE As Image
    ''' <summary>
    ''' Gibt das Bild welches Irland symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Irland repräsentiert")>
    Public Property img_EDI_State_IE As Image
        Get
            Return _img_EDI_State_IE
        End Get
        Set(value As Image)
            _img_EDI_State_IE = value
        End Set
    End Property
    ''' <summary>
    ''' Plain storage. The getter returns whatever the setter last received, including Nothing.
    ''' </summary>
    Private _img_EDI_State_IT As Image
    ''' <summary>
    ''' Gibt das Bild welches Italien symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Italien repräsentiert")>
    Public Property img_EDI_State_IT As Image
        Get
            Return _img_EDI_State_IT
        End Get
        Set(value As Image)
            _img_EDI_State_IT = value
        End Set
    End Property
    ''' <summary>
    ''' CA sits between IT and LU because its German name, Kanada, sorts there, even though C would
    ''' come first by code.
    ''' </summary>
    Private _img_EDI_State_CA As Image
    ''' <summary>
    ''' Gibt das Bild welches Kanada symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Kanada repräsentiert")>
    Public Property img_EDI_State_CA As Image
        Get
            Return _img_EDI_State_CA
        End Get
        Set(value As Image)
            _img_EDI_State_CA = value
        End Set
    End Property
    ''' <summary>
    ''' Stores the Luxembourg flag. The German ordering places it after Kanada and before
    ''' Niederlande.
    ''' </summary>
    Private _img_EDI_State_LU As Image
    ''' <summary>
    ''' Gibt das Bild welches Luximburg symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Luxembourg repräsentiert")>
    Public Property img_EDI_State_LU As Image
        Get
            Return _img_EDI_State_LU
        End Get
        Set(value As Image)
            _img_EDI_State_LU = value
        End Set
    End Property
    ''' <summary>
    ''' Niederlande comes before Norwegen because d comes before o at the third letter. The property
    ''' body is the same pass-through as the others.
    ''' </summary>
    Private _img_EDI_State_NL As Image
    ''' <summary>
    ''' Gibt das Bild welches die Niederlande symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Niederlande repräsentiert")>
    Public Property img_EDI_State_NL As Image
        Get
            Return _img_EDI_State_NL
        End Get
        Set(value As Image)
            _img_EDI_State_NL = value
        End Set
    End Property
    ''' <summary>
    ''' Norway's flag. Its field starts as Nothing like every other image field until something
    ''' assigns it.
    ''' </summary>
    Private _img_EDI_State_NO As Image
    ''' <summary>
    ''' Gibt das Bild welches Norwegen symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Norwegen repräsentiert")>
    Public Property img_EDI_State_NO As Image
        Get
            Return _img_EDI_State_NO
        End Get
        Set(value As Image)
            _img_EDI_State_NO = value
        End Set
    End Property
    ''' <summary>
    ''' Österreich is ordered as if it began with O, right after Norwegen. AT therefore sits near
    ''' the end, even though its code would sort first.
    ''' </summary>
    Private _img_EDI_State_AT As Image
    ''' <summary>
    ''' Gibt das Bild welches Österreich symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Österreich repräsentiert")>
    Public Property img_EDI_State_AT As Image
        Get
            Return _img_EDI_State_AT
        End Get
        Set(value As Image)
            _img_EDI_State_AT = value
        End Set
    End Property
    ''' <summary>
    ''' Portugal follows Österreich in German order. No attribute or code ties this entry to any
    ''' other flag.
    ''' </summary>
    Private _img_EDI_State_PT As Image
    ''' <summary>
    ''' Gibt das Bild welches Portugal symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Portugal repräsentiert")>
    Public Property img_EDI_State_PT As Image
        Get
            Return _img_EDI_State_PT
        End Get
        Set(value As Image)
            _img_EDI_State_PT = value
        End Set
    End Property
    ''' <summary>
    ''' Schweden comes before Schweiz because d comes before i after the shared letters Schwe. That
    ''' fixes the order of SE and CH.
    ''' </summary>
    Private _img_EDI_State_SE As Image
    ''' <summary>
    ''' Gibt das Bild welches Schwden symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Schweden repräsentiert")>
    Public Property img_EDI_State_SE As Image
        Get
            Return _img_EDI_State_SE
        End Get
        Set(value As Image)
            _img_EDI_State_SE = value
        End Set
    End Property
    ''' <summary>
    ''' The Swiss flag is stored by reference like the rest. Replacing it does not dispose the image
    ''' previously held.
    ''' </summary>
    Private _img_EDI_State_CH As Image
    ''' <summary>
    ''' Gibt das Bild welches die Schweiz symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Schweiz repräsentiert")>
    Public Property img_EDI_State_CH As Image
        Get
            Return _img_EDI_State_CH
        End Get
        Set(value As Image)
            _img_EDI_State_CH = value
        End Set
    End Property
    ''' <summary>
    ''' Spanien follows the two Schwe- entries in German order. The same 16 by 12 request in the
    ''' Description applies here, and nothing enforces it.
    ''' </summary>
    Private _img_EDI_State_ES As Image
    ''' <summary>
    ''' Gibt das Bild welches Spanien symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Spanien repräsentiert")>
    Public Property img_EDI_State_ES As Image
        Get
            Return _img_EDI_State_ES
        End Get
        Set(value As Image)
            _img_EDI_State_ES = value
        End Set
    End Property
    ''' <summary>
    ''' Last of the twenty flags. A new country needs its own field and property in this same form,
    ''' because the class holds no collection keyed by code that could take extra entries.
    ''' </summary>
    Private _img_EDI_State_TR As Image
    ''' <summary>
    ''' Gibt das Bild welches die Türkei symbolisiert zurück
    ''' </summary>
    <Category("EDI_State"), Description("Bitte wählen Sie ein Icon (16px x 12px) aus, welches das Land Türkei repräsentiert")>
    Public Property img_EDI_State_TR As Image
        Get
            Return _img_EDI_State_TR
        End Get
        Set(value As Image)
            _img_EDI_State_TR = value
        End Set
    End Property
#End Region
#End Region
#Region "Phone"

#Region "Fields"
    ''' <summary>
    ''' This field sits in its own Fields region, while the two overlay fields below sit next to
    ''' their properties. Regions only fold code in the editor, so this layout has no effect at
    ''' runtime.
    ''' </summary>
    Private _Img_Phone_ErrorImage As Image
#End Region
#Region "Properties"
    ''' <summary>
    ''' Gibt das Fehlerbild zurück.
    ''' </summary>
    <Description("Bitte wählen Sie ein Bild als Foto, wenn beim Laden des Bildes ein Fehler aufgetreten ist aus."), Category("Phone")>
    Public Property Img_Phone_ErrorImage As Image
        Get
            ' Returns Nothing when no error image was set. A caller falling back to this image
            ' after a failed load still has to check it for Nothing.
            Return _Img_Phone_ErrorImage
        End Get
        Set(value As Image)
            _Img_Phone_ErrorImage = value
        End Set
    End Property
    ''' <summary>
    ''' Overlay icon for incoming calls. Inbound and outbound are separate fields with no shared
    ''' default, so setting one leaves the other as it was.
    ''' </summary>
    Private _Img_Phone_Inbound As Image
    ''' <summary>
    ''' Gibt das Icon zurück, das für eingehende Telefonate verwendet wird.
    ''' </summary>
    <Description("Bitte wählen Sie ein Bild als Overlay-Icon an, das für eingehende Telefonate verwendet werden soll."), Category("Phone")>
    Public Property Img_Phone_Inbound As Image
        Get
            Return _Img_Phone_Inbound
        End Get
        Set(value As Image)
            _Img_Phone_Inbound = value
        End Set
    End Property
    ''' <summary>
    ''' Outbound counterpart. Both overlays sit under the Phone category in the grid, next to the
    ''' error image.
    ''' </summary>
    Private _Img_Phone_Outbound As Image
    ''' <summary>
    ''' Gibt das Icon zurück, das für ausgehende Telefonate verwendet wird.
    ''' </summary>
    <Description("Bitte wählen Sie ein Bild als Overlay-Icon an, das für ausgehende Telefonate verwendet werden soll."), Category("Phone")>
    Public Property Img_Phone_Outbound As Image
        Get
            Return _Img_Phone_Outbound
        End Get
        Set(value As Image)
            _Img_Phone_Outbound = value
        End Set
    End Property
#End Region
#End Region
#Region "FilterSelectionBox"
#Region "Fields"
    ''' <summary>
    ''' The colour fields are Color structures, so unassigned ones hold Color.Empty rather than
    ''' Nothing. Color.Empty.ToArgb() is 0, which means alpha 0, so painting with an unset colour
    ''' leaves the area fully transparent.
    ''' </summary>
    Private _FilterSelection_ContainerBackground_ItemSelected As Color
    Private _FilterSelection_ContainerBackground_ItemUnselected As Color
    ''' <summary>
    ''' Four background and foreground pairs start here: hover, selected, and normal item in its
    ''' selected and unselected states. Each colour is set on its own, so nothing keeps the text
    ''' readable against its background.
    ''' </summary>
    Private _FilterSelection_ItemBackground_Hover As Color
    Private _FilterSelection_ItemForeground_Hover As Color
    Private _FilterSelection_ItemBackground_Selected As Color
    Private _FilterSelection_ItemForeground_Selected As Color
    Private _FilterSelection_ItemBackground_NormalItemSelected As Color
    Private _FilterSelection_ItemForeground_NormalItemSelected As Color
    Private _FilterSelection_ItemBackground_NormalItemUnselected As Color
    Private _FilterSelection_ItemForeground_NormalItemUnselected As Color
    ''' <summary>
    ''' The font is a reference to an IDisposable object. The class neither clones nor disposes it,
    ''' so its lifetime belongs to whoever created it.
    ''' </summary>
    Private _FilterSelection_FontNormal As Font
    ''' <summary>
    ''' Four filter images follow: a dynamic icon, then the inactive, active-normal and
    ''' active-negated filter images. None of them defaults to another.
    ''' </summary>
    Private _FilterSelection_DynamicIcon As Image
    Private _FilterSelection_FilterInactive As Image
    Private _FilterSelection_FilterActiveNormal As Image
    Private _FilterSelection_FilterActiveNegate As Image
    ''' <summary>
    ''' From here on there is one active icon per filter kind, Generic first and then the
    ''' CS-prefixed kinds. Each is a separate field.
    ''' </summary>
    Private _FilterSelection_IconActive_Generic As Image
    Private _FilterSelection_IconActive_CSAddressCharacter As Image
    Private _FilterSelection_IconActive_CSAgent As Image
    Private _FilterSelection_IconActive_CSAssociation As Image
    Private _FilterSelection_IconActive_CSObject As Image
    Private _FilterSelection_IconActive_CSBillFilterRunningProcessing As Image
    Private _FilterSelection_IconActive_CSBonusBoilerPlate As Image
    Private _FilterSelection_IconActive_CSStock As Image
    Private _FilterSelection_IconActive_CSCommunicationType As Image
    Private _FilterSelection_IconActive_CSCommunicationGroup As Image
    Private _FilterSelection_IconActive_CSCorporationForm As Image
    Private _FilterSelection_IconActive_CSContactPersonType As Image
    Private _FilterSelection_IconActive_CSDepartment As Image
    Private _FilterSelection_IconActive_CSFunction As Image
    Private _FilterSelection_IconActive_CSDeliveryCondition As Image
    Private _FilterSelection_IconActive_CSDeliveryFilterRunningProcessing As Image
    Private _FilterSelection_IconActive_CSDispatch As Image
    Private _FilterSelection_IconActive_CSDistributor As Image
    Private _FilterSelection_IconActive_CSDocumentNote As Image
    Private _FilterSelection_IconActive_CSDocumentPayedState As Image
    Private _FilterSelection_IconActive_CSDocumentType As Image
    Private _FilterSelection_IconActive_CSDunningLetter As Image
    Private _FilterSelection_IconActive_CSEventType As Image
    Private _FilterSelection_IconActive_CSFederalState As Image
    Private _FilterSelection_IconActive_CSDocumentSource As Image
    Private _FilterSelection_IconActive_CSGroup As Image
    Private _FilterSelection_IconActive_CSLock As Image
    Private _FilterSelection_IconActive_CSEnd As Image
    Private _FilterSelection_IconActive_CSMainType As Image
    Private _FilterSelection_IconActive_CSMaterialGroup As Image
    Private _FilterSelection_IconActive_CSOfferFilterRunningProcessing As Image
#End Region
#Region "Properties"
#Region "Container"
    ''' <summary>
    ''' None of the FilterSelectionBox properties has a Description, so the grid's help pane shows
    ''' only the property name for them. Colours, font and icons all appear together under this one
    ''' category.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_ContainerBackground_ItemSelected As Color
        Get
            ' Color is a structure, so the getter returns a copy. Nothing done to the returned
            ' value can change the stored one; only the setter can.
            Return _FilterSelection_ContainerBackground_ItemSelected
        End Get
        Set(value As Color)
            ' Any Color is accepted, including Color.Empty and partly transparent values such as
            ' alpha 128. No range check is needed because each Color component is a byte, already
            ' limited to 0 through 255.
            _FilterSelection_ContainerBackground_ItemSelected = value
        End Set
    End Property
    ''' <summary>
    ''' Counterpart for the unselected case. Both container colours start as Color.Empty, so a style
    ''' that sets only one of them leaves the other transparent when painted.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_ContainerBackground_ItemUnselected As Color
        Get
            Return _FilterSelection_ContainerBackground_ItemUnselected
        End Get
        Set(value As Color)
            _FilterSelection_ContainerBackground_ItemUnselected = value
        End Set
    End Property
#End Region
#Region "Item"
    ''' <summary>
    ''' The hover background is stored apart from its foreground. A reader of both gets whatever
    ''' combination was last assigned, even if only one of them was ever set.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_ItemBackground_Hover As Color
        Get
            Return _FilterSelection_ItemBackground_Hover
        End Get
        Set(value As Color)
            _FilterSelection_ItemBackground_Hover = value
        End Set
    End Property
    ''' <summary>
    ''' Hover text colour. Leaving it at Color.Empty gives text with alpha 0 during hover.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_ItemForeground_Hover As Color
        Get
            Return _FilterSelection_ItemForeground_Hover
        End Get
        Set(value As Color)
            _FilterSelection_ItemForeground_Hover = value
        End Set
    End Property


    ''' <summary>
    ''' The Selected pair is kept apart from the NormalItem pairs below. The class does not relate
    ''' them, so changing one leaves the others as they were.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_ItemBackground_Selected As Color
        Get
            Return _FilterSelection_ItemBackground_Selected
        End Get
        Set(value As Color)
            _FilterSelection_ItemBackground_Selected = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_ItemForeground_Selected As Color
        Get
            Return _FilterSelection_ItemForeground_Selected
        End Get
        Set(value As Color)
            _FilterSelection_ItemForeground_Selected = value
        End Set
    End Property

    ''' <summary>
    ''' NormalItemSelected and NormalItemUnselected each get their own background and foreground,
    ''' which makes four independent values for normal items.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_ItemBackground_NormalItemSelected As Color
        Get
            Return _FilterSelection_ItemBackground_NormalItemSelected
        End Get
        Set(value As Color)
            _FilterSelection_ItemBackground_NormalItemSelected = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_ItemForeground_NormalItemSelected As Color
        Get
            Return _FilterSelection_ItemForeground_NormalItemSelected
        End Get
        Set(value As Color)
            _FilterSelection_ItemForeground_NormalItemSelected = value
        End Set
    End Property
    ''' <summary>
    ''' Unselected background for normal items. It starts as Color.Empty like every other colour
    ''' here until assigned.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_ItemBackground_NormalItemUnselected As Color
        Get
            Return _FilterSelection_ItemBackground_NormalItemUnselected
        End Get
        Set(value As Color)
            _FilterSelection_ItemBackground_NormalItemUnselected = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_ItemForeground_NormalItemUnselected As Color
        Get
            Return _FilterSelection_ItemForeground_NormalItemUnselected
        End Get
        Set(value As Color)
            _FilterSelection_ItemForeground_NormalItemUnselected = value
        End Set
    End Property


#End Region
#Region "StandardProperties"
    ''' <summary>
    ''' A PropertyGrid edits this property with the font dialog that Font declares for itself. The
    ''' chosen Font object is stored by reference, and Nothing is accepted as well.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_FontNormal As Font
        Get
            Return _FilterSelection_FontNormal
        End Get
        Set(value As Font)
            ' Replacing the font does not dispose the previous one. The old Font stays alive as
            ' long as some other code still holds it.
            _FilterSelection_FontNormal = value
        End Set
    End Property
#End Region
#Region "Icons"
    ''' <summary>
    ''' The dynamic icon is only held here. The class gives it no behaviour beyond returning the
    ''' stored reference.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_DynamicIcon As Image
        Get
            Return _FilterSelection_DynamicIcon
        End Get
        Set(value As Image)
            _FilterSelection_DynamicIcon = value
        End Set
    End Property
    ''' <summary>
    ''' Inactive, active-normal and active-negated images are three separate fields. Choosing which
    ''' one to show is left to the code that reads them, since no property here reports a filter
    ''' state.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_FilterInactive As Image
        Get
            Return _FilterSelection_FilterInactive
        End Get
        Set(value As Image)
            _FilterSelection_FilterInactive = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_FilterActiveNormal As Image
        Get
            Return _FilterSelection_FilterActiveNormal
        End Get
        Set(value As Image)
            _FilterSelection_FilterActiveNormal = value
        End Set
    End Property
    ''' <summary>
    ''' The negated-filter image. Leaving it Nothing does not make the getter return the
    ''' active-normal image.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_FilterActiveNegate As Image
        Get
            Return _FilterSelection_FilterActiveNegate
        End Get
        Set(value As Image)
            _FilterSelection_FilterActiveNegate = value
        End Set
    End Property
#Region "IconsItemSelected"
    ''' <summary>
    ''' Generic active icon. None of the CS-prefixed getters that follow falls back to it when their
    ''' own field is Nothing.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_Generic As Image
        Get
            Return _FilterSelection_IconActive_Generic
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_Generic = value
        End Set
    End Property
    ''' <summary>
    ''' Names such as CSAddressCharacter are used exactly as written. A reader of these icons must
    ''' use the same name, since no lookup table maps filter kinds to properties.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSAddressCharacter As Image
        Get
            Return _FilterSelection_IconActive_CSAddressCharacter
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSAddressCharacter = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSAgent As Image
        Get
            Return _FilterSelection_IconActive_CSAgent
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSAgent = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSAssociation As Image
        Get
            Return _FilterSelection_IconActive_CSAssociation
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSAssociation = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSObject As Image
        Get
            Return _FilterSelection_IconActive_CSObject
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSObject = value
        End Set
    End Property
    ''' <summary>
    ''' BillFilterRunningProcessing, DeliveryFilterRunningProcessing and
    ''' OfferFilterRunningProcessing share a suffix but are three unrelated fields. Setting one does
    ''' not set the others.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSBillFilterRunningProcessing As Image
        Get
            Return _FilterSelection_IconActive_CSBillFilterRunningProcessing
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSBillFilterRunningProcessing = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSBonusBoilerPlate As Image
        Get
            Return _FilterSelection_IconActive_CSBonusBoilerPlate
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSBonusBoilerPlate = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSStock As Image
        Get
            Return _FilterSelection_IconActive_CSStock
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSStock = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSCommunicationType As Image
        Get
            Return _FilterSelection_IconActive_CSCommunicationType
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSCommunicationType = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSCommunicationGroup As Image
        Get
            Return _FilterSelection_IconActive_CSCommunicationGroup
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSCommunicationGroup = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSCorporationForm As Image
        Get
            Return _FilterSelection_IconActive_CSCorporationForm
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSCorporationForm = value
        End Set
    End Property
    ''' <summary>
    ''' Plain storage, like every icon in this set. A getter, for example this one, returns Nothing
    ''' until something assigns it.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSContactPersonType As Image
        Get
            Return _FilterSelection_IconActive_CSContactPersonType
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSContactPersonType = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSDepartment As Image
        Get
            Return _FilterSelection_IconActive_CSDepartment
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSDepartment = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSFunction As Image
        Get
            Return _FilterSelection_IconActive_CSFunction
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSFunction = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSDeliveryCondition As Image
        Get
            Return _FilterSelection_IconActive_CSDeliveryCondition
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSDeliveryCondition = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSDeliveryFilterRunningProcessing As Image
        Get
            Return _FilterSelection_IconActive_CSDeliveryFilterRunningProcessing
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSDeliveryFilterRunningProcessing = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSDispatch As Image
        Get
            Return _FilterSelection_IconActive_CSDispatch
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSDispatch = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSDistributor As Image
        Get
            Return _FilterSelection_IconActive_CSDistributor
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSDistributor = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSDocumentNote As Image
        Get
            Return _FilterSelection_IconActive_CSDocumentNote
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSDocumentNote = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSDocumentPayedState As Image
        Get
            Return _FilterSelection_IconActive_CSDocumentPayedState
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSDocumentPayedState = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSDocumentType As Image
        Get
            Return _FilterSelection_IconActive_CSDocumentType
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSDocumentType = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSDunningLetter As Image
        Get
            Return _FilterSelection_IconActive_CSDunningLetter
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSDunningLetter = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSEventType As Image
        Get
            Return _FilterSelection_IconActive_CSEventType
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSEventType = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSFederalState As Image
        Get
            Return _FilterSelection_IconActive_CSFederalState
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSFederalState = value
        End Set
    End Property
    ''' <summary>
    ''' DocumentSource is declared after FederalState, out of alphabetical order. This has no effect
    ''' at runtime, and an alphabetically sorted grid orders these entries by name anyway.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSDocumentSource As Image
        Get
            Return _FilterSelection_IconActive_CSDocumentSource
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSDocumentSource = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSGroup As Image
        Get
            Return _FilterSelection_IconActive_CSGroup
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSGroup = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSLock As Image
        Get
            Return _FilterSelection_IconActive_CSLock
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSLock = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSEnd As Image
        Get
            Return _FilterSelection_IconActive_CSEnd
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSEnd = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSMainType As Image
        Get
            Return _FilterSelection_IconActive_CSMainType
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSMainType = value
        End Set
    End Property
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSMaterialGroup As Image
        Get
            Return _FilterSelection_IconActive_CSMaterialGroup
        End Get
        Set(value As Image)
            _FilterSelection_IconActive_CSMaterialGroup = value
        End Set
    End Property
    ''' <summary>
    ''' Last icon of the set. Another filter kind needs a new field and property in this form, plus
    ''' a Category attribute. Without that attribute, a PropertyGrid shows the property under its
    ''' Misc group instead of FilterSelectionBox.
    ''' </summary>
    <Category("FilterSelectionBox")>
    Public Property FilterSelection_IconActive_CSOfferFilterRunningProcessing As Image
        Get
            Return _FilterSelection_IconActive_CSOfferFilterRunningProcessing
        End Get
        Set(value As Image)
            ' The final assignment follows the same rule as all others: no null or size check, and
            ' no disposal of the image it replaces.
            _FilterSelection_IconActive_CSOfferFilterRunningProcessing = value
        End Set
    End Property
#End Region
#End Region
#End Region
#End Region
End Class
