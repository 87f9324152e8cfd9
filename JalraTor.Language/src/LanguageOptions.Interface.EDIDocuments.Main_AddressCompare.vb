' Holds the localized captions and messages for several screens as one part of the partial class
' LanguageOptions: an address-comparison dialog, a running-processing order list with its filter,
' two customer-specific import screens, and the EDI import/export screen. Every member is a
' property that reads and writes its own backing field, with no conversion, defaulting or
' cross-property logic, so no property depends on another or on call order. The Category and
' Description attributes group and explain the properties in a property grid, so a translator
' edits them screen by screen. DesignerSerializationVisibility.Content makes the designer
' serialize the members of a Text or TextType object instead of assigning a new object. Most
' setters store whatever they receive, including Nothing, but the label setters in the two
' customer import groups skip Nothing and keep the previous value.
Imports System.ComponentModel
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region " - Forms"

#Region " - Forms - CSBase"

#Region " - CSBase - modCSFunctions"
#End Region

#End Region

#Region " - Forms - ED"

#Region " - Forms - ED - frmMain"

    ''' <summary>
    ''' Button captions in this class use TextType and labels use Text. With Content serialization,
    ''' a designer writes out the properties inside the TextType object rather than assigning a
    ''' fresh object to this property, so the existing caption object is edited in place. The
    ''' property is Overridable, so a derived language class can supply its own accessor.
    ''' </summary>
    <Category("Main_AddressCompare"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Adress-Vergleich - Ja' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_AddressCompare_Yes As TextType
        Get
            ' Returns the stored field exactly as it is. No fallback or default caption is applied
            ' here, so any default has to be present in the field already.
            Return _btn_Main_AddressCompare_Yes
        End Get
        Set(value As TextType)
            ' This setter, unlike the customer import labels further down, has no Nothing check.
            ' Assigning Nothing replaces the caption object with Nothing.
            _btn_Main_AddressCompare_Yes = value
        End Set
    End Property

    ''' <summary>
    ''' The No caption sits beside the Yes caption under the same category but has its own field, so
    ''' changing one never affects the other.
    ''' </summary>
    <Category("Main_AddressCompare"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Adress-Vergleich - Nein' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_AddressCompare_No As TextType
        Get
            Return _btn_Main_AddressCompare_No
        End Get
        Set(value As TextType)
            _btn_Main_AddressCompare_No = value
        End Set
    End Property

    ''' <summary>
    ''' The visitor, billing and shipping headline labels share the Main_AddressCompare category. A
    ''' property grid shows them together there, ordered by name unless the grid is set to unsorted.
    ''' </summary>
    <Category("Main_AddressCompare"), Description("Hier geben Sie die Beschriftung des Labels für 'Adress-Vergleich - Überschrift - Besuchsadresse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainAddressCompare_VisitorAddress_Headline As Text
        Get
            Return _lbl_MainAddressCompare_VisitorAddress_Headline
        End Get
        Set(value As Text)
            _lbl_MainAddressCompare_VisitorAddress_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The billing headline follows the same pattern as the visitor headline. It is a plain field
    ''' pass-through and stores Nothing if Nothing is assigned.
    ''' </summary>
    <Category("Main_AddressCompare"), Description("Hier geben Sie die Beschriftung des Labels für 'Adress-Vergleich - Überschrift - Rechnungsadresse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainAddressCompare_BillingAddress_Headline As Text
        Get
            Return _lbl_MainAddressCompare_BillingAddress_Headline
        End Get
        Set(value As Text)
            _lbl_MainAddressCompare_BillingAddress_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The shipping headline has a headline label like the other two addresses, but it has no
    ''' matching default-address info label among the two info properties below.
    ''' </summary>
    <Category("Main_AddressCompare"), Description("Hier geben Sie die Beschriftung des Labels für 'Adress-Vergleich - Überschrift - Lieferadresse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainAddressCompare_ShippingAddress_Headline As Text
        Get
            Return _lbl_MainAddressCompare_ShippingAddress_Headline
        End Get
        Set(value As Text)
            _lbl_MainAddressCompare_ShippingAddress_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The two info labels hold the hint texts for the standard visitor address and the standard
    ''' billing address. Each is an independent Text object with Content serialization.
    ''' </summary>
    <Category("Main_AddressCompare"), Description("Hier geben Sie die Beschriftung des Labels für 'Adress-Vergleich - Info für Standard-Besuchsadresse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainAddressCompare_AddressVisitorInfo As Text
        Get
            Return _lbl_MainAddressCompare_AddressVisitorInfo
        End Get
        Set(value As Text)
            _lbl_MainAddressCompare_AddressVisitorInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The billing info label is stored without a Nothing check, the same as every property in this
    ''' address-compare group.
    ''' </summary>
    <Category("Main_AddressCompare"), Description("Hier geben Sie die Beschriftung des Labels für 'Adress-Vergleich - Info für Standard-Rechnungsadresse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MainAddressCompare_AddressBillingInfo As Text
        Get
            Return _lbl_MainAddressCompare_AddressBillingInfo
        End Get
        Set(value As Text)
            _lbl_MainAddressCompare_AddressBillingInfo = value
        End Set
    End Property

#End Region

#End Region

#Region " - Forms - Main"

#Region " - Forms - Main - modMain"
#End Region

#End Region

#Region " - Forms - RunningProcessing"

    ''' <summary>
    ''' Message-box texts are plain strings, so each assignment replaces the whole text. Their
    ''' category, RunningProcessing_Documents, also holds the two progress-state texts below, so in
    ''' the grid all six appear together.
    ''' </summary>
    <Category("RunningProcessing_Documents"), Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Kein Beleg gewählt"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property MsgBox_RunningProcessing_OrderArrears_NoPositionSelected As String
        Get
            Return _MsgBox_RunningProcessing_OrderArrears_NoPositionSelected
        End Get
        Set(value As String)
            _MsgBox_RunningProcessing_OrderArrears_NoPositionSelected = value
        End Set
    End Property

    ''' <summary>
    ''' The completion message is stored as given. No placeholder or formatting is applied inside
    ''' this accessor.
    ''' </summary>
    <Category("RunningProcessing_Documents"), Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Erfolgreich"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property MsgBox_RunningProcessing_OrderArrears_TaskCompleted As String
        Get
            Return _MsgBox_RunningProcessing_OrderArrears_TaskCompleted
        End Get
        Set(value As String)
            _MsgBox_RunningProcessing_OrderArrears_TaskCompleted = value
        End Set
    End Property

    ''' <summary>
    ''' This is the message for an invalid task type. Like its neighbours, it is a field
    ''' pass-through that accepts Nothing and empty text.
    ''' </summary>
    <Category("RunningProcessing_Documents"), Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Kein gültiger Vorgang gewählt"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property MsgBox_RunningProcessing_OrderArrears_InvalidTaskType As String
        Get
            Return _MsgBox_RunningProcessing_OrderArrears_InvalidTaskType
        End Get
        Set(value As String)
            _MsgBox_RunningProcessing_OrderArrears_InvalidTaskType = value
        End Set
    End Property

    ''' <summary>
    ''' The property name has to stay exactly as written. The grid lists it under this name, and
    ''' every caller refers to it by this name, so a rename must be made at all call sites together.
    ''' </summary>
    <Category("RunningProcessing_Documents"), Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Unvollständige Position"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property MsgBox_RunningProcessing_OrderArrears_InclompetePositions As String
        Get
            Return _MsgBox_RunningProcessing_OrderArrears_InclompetePositions
        End Get
        Set(value As String)
            _MsgBox_RunningProcessing_OrderArrears_InclompetePositions = value
        End Set
    End Property

    ''' <summary>
    ''' The two progress-state properties carry no DesignerSerializationVisibility attribute. The
    ''' designer therefore uses its default Visible serialization and writes the string value
    ''' itself.
    ''' </summary>
    <Category("RunningProcessing_Documents"), Description("Hier geben Sie die Beschreibung für den Status 'Berechne' an.")>
    Public Overridable Property Other_RunningProcessing_OrderArrears_ProgressState_Calculating As String
        Get
            Return _Other_RunningProcessing_OrderArrears_ProgressState_Calculating
        End Get
        Set(value As String)
            _Other_RunningProcessing_OrderArrears_ProgressState_Calculating = value
        End Set
    End Property

    ''' <summary>
    ''' This status text sits next to the calculating text in the same category. The two are
    ''' separate fields, so one can be translated without touching the other.
    ''' </summary>
    <Category("RunningProcessing_Documents"), Description("Hier geben Sie die Beschreibung für den Status 'Übertrage' an.")>
    Public Overridable Property Other_RunningProcessing_OrderArrears_ProgressState_InsertInList As String
        Get
            Return _Other_RunningProcessing_OrderArrears_ProgressState_InsertInList
        End Get
        Set(value As String)
            _Other_RunningProcessing_OrderArrears_ProgressState_InsertInList = value
        End Set
    End Property

    ''' <summary>
    ''' This label uses the OrderFilter category rather than RunningProcessing_Documents. In the
    ''' grid it therefore appears beside the two list-view item texts below, not beside the message
    ''' texts it shares this region with.
    ''' </summary>
    <Category("OrderFilter"), Description("Hier geben Sie die Beschriftung der Überschrift des Filters 'Auftragsfilter'."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_RunningProcessing_CaptionFilter_OrderOptions As Text
        Get
            Return _Label_RunningProcessing_CaptionFilter_OrderOptions
        End Get
        Set(value As Text)
            _Label_RunningProcessing_CaptionFilter_OrderOptions = value
        End Set
    End Property

    ''' <summary>
    ''' The two list-view item texts describe opposite states: documents not completely taken over
    ''' and documents completely taken over. Swapping their values would invert what the filter
    ''' display shows, because nothing in these accessors ties a text to its state except the
    ''' property name.
    ''' </summary>
    <Category("OrderFilter"), Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Nicht in Lf. oder Rg. komplett übernommen' an.")>
    Public Overridable Property ListViewItem_OrderFilter_NoTakeOver_1Normal As String
        Get
            Return _ListViewItem_OrderFilter_NoTakeOver_1Normal
        End Get
        Set(value As String)
            _ListViewItem_OrderFilter_NoTakeOver_1Normal = value
        End Set
    End Property

    ''' <summary>
    ''' This is the counterpart of the previous item text. It is plain String with default
    ''' serialization, and its setter accepts Nothing.
    ''' </summary>
    <Category("OrderFilter"), Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - In Lf. oder Rg. komplett übernommen' an.")>
    Public Overridable Property ListViewItem_OrderFilter_TakeOver_1Normal As String
        Get
            Return _ListViewItem_OrderFilter_TakeOver_1Normal
        End Get
        Set(value As String)
            _ListViewItem_OrderFilter_TakeOver_1Normal = value
        End Set
    End Property

#End Region

#End Region

#Region " - Interfaces"

#Region " - Interfaces - Documents"

#Region " - Interfaces - Documents - Customer from others"

#Region " - Interfaces - Documents - Customer from others - Velbemex"

    ''' <summary>
    ''' The properties in this customer-specific group share one category string, so the grid shows
    ''' them together. The two Text labels use Content serialization, while the headline and tooltip
    ''' strings below do not.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0081805_Velbemex"), Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Velbemex - Info zur Auswahl der Abgleich-Datei' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081805_Velbemex_ImportFileSelection As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0081805_Velbemex_ImportFileSelection
        End Get
        Set(value As Text)
            ' The Nothing guard means that copying Nothing over a populated label leaves the
            ' current Text object in place, and the getter keeps returning it. A non-null value
            ' replaces the object entirely.
            If value IsNot Nothing Then _lbl_Interface_CustomerIndividual_0081805_Velbemex_ImportFileSelection = value
        End Set
    End Property

    ''' <summary>
    ''' The shop-selection label follows the same rule as the file-selection label: it is replaced
    ''' only by a non-null Text.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0081805_Velbemex"), Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Velbemex - Shop-Auswahl' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081805_Velbemex_Shop As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0081805_Velbemex_Shop
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Interface_CustomerIndividual_0081805_Velbemex_Shop = value
        End Set
    End Property

    ''' <summary>
    ''' The headline text and its tooltip are stored in two separate string fields, so each can be
    ''' translated independently. Unlike the two labels above, both setters accept Nothing.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0081805_Velbemex"), Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Velbemex - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0081805_Velbemex_Import_1Normal As String
        Get
            ' The backing field here uses a _Private suffix rather than the leading underscore
            ' used elsewhere in this class, so a search for the field by the usual pattern will
            ' miss it.
            Return LabelHeadline_Interface_CustomerIndividual_0081805_Velbemex_Import_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_Interface_CustomerIndividual_0081805_Velbemex_Import_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the headline is a plain string with default serialization. Assigning Nothing
    ''' clears it, because there is no guard.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0081805_Velbemex"), Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Velbemex - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0081805_Velbemex_Import_3ToolTipNormal As String
        Get
            Return LabelHeadline_Interface_CustomerIndividual_0081805_Velbemex_Import_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_Interface_CustomerIndividual_0081805_Velbemex_Import_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The description is joined from three strings with vbNewLine, so the grid's help pane shows
    ''' each placeholder hint on its own line. A translation should keep #return# and #count#
    ''' spelled exactly as listed, because the description presents them as markers for a line break
    ''' and for the number of records.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0081805_Velbemex"), Description("Hier geben Sie die Nachricht für 'Schnittstellen - Velbemex - Datensätze gefunden' ein." & vbNewLine &
                                                                           "Platzhalter #return# - für Umbruch" & vbNewLine &
                                                                           "Platzhalter #count# - für ANzahl der gefundenen Datensätze"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_CustomerIndividual_0081805_Velbemex_RecordFound As String
        Get
            ' Returns the raw template with its placeholders still in it. This accessor replaces
            ' no markers.
            Return _msg_Interface_CustomerIndividual_0081805_Velbemex_RecordFound
        End Get
        Set(value As String)
            _msg_Interface_CustomerIndividual_0081805_Velbemex_RecordFound = value
        End Set
    End Property

    ''' <summary>
    ''' The updated-records message carries the same two placeholder hints as the found-records
    ''' message. The setter stores the template unchanged and does not check that the placeholders
    ''' are present.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0081805_Velbemex"), Description("Hier geben Sie die Nachricht für 'Schnittstellen - Velbemex - Datensätze aktualisiert' ein." & vbNewLine &
                                                                           "Platzhalter #return# - für Umbruch" & vbNewLine &
                                                                           "Platzhalter #count# - für ANzahl der gefundenen Datensätze"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_CustomerIndividual_0081805_Velbemex_RecordUpdated As String
        Get
            Return _msg_Interface_CustomerIndividual_0081805_Velbemex_RecordUpdated
        End Get
        Set(value As String)
            _msg_Interface_CustomerIndividual_0081805_Velbemex_RecordUpdated = value
        End Set
    End Property

#End Region

#End Region

#Region " - Interfaces - Documents - Document from own system"

#Region " - Interfaces - Documents - Document from own system - Velmetra"

    ''' <summary>
    ''' A property grid groups by the Category string alone. These three labels, together with the
    ''' headline and tooltip strings below, therefore appear under the category given here, separate
    ''' from the other customer group.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0001952_Pribevia"), Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Velmetra - Info zur Auswahl der Abgleich-Datei' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0001952_Pribevia_Document_ImportFileSelection As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0001952_Pribevia_Document_ImportFileSelection
        End Get
        Set(value As Text)
            ' Nothing is ignored, as with the Velbemex labels: the previous label is kept.
            If value IsNot Nothing Then _lbl_Interface_CustomerIndividual_0001952_Pribevia_Document_ImportFileSelection = value
        End Set
    End Property

    ''' <summary>
    ''' This label has the same Nothing guard as the file-selection label, so the stored Text object
    ''' is replaced only by a non-null value.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0001952_Pribevia"), Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Velmetra - Lieferant-Auswahl' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0001952_Pribevia_Document_Date As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0001952_Pribevia_Document_Date
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Interface_CustomerIndividual_0001952_Pribevia_Document_Date = value
        End Set
    End Property

    ''' <summary>
    ''' The label for the duplicate-document check keeps the same rule: assigning Nothing leaves the
    ''' current label unchanged.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0001952_Pribevia"), Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Velmetra - Doppelte Beleg-Kontrolle' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0001952_Pribevia_Document_ExistControl As Text
        Get
            Return _lbl_Interface_CustomerIndividual_0001952_Pribevia_Document_ExistControl
        End Get
        Set(value As Text)
            If value IsNot Nothing Then _lbl_Interface_CustomerIndividual_0001952_Pribevia_Document_ExistControl = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the three labels above, the headline and tooltip are plain strings whose setters also
    ''' store Nothing. Clearing is therefore possible for these two but not for the labels.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0001952_Pribevia"), Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Velmetra - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0001952_Pribevia_Document_Import_1Normal As String
        Get
            ' The backing field follows the _Private naming used by the Velbemex headline. It must
            ' be renamed together with the property.
            Return LabelHeadline_Interface_CustomerIndividual_0001952_Pribevia_Document_Import_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_Interface_CustomerIndividual_0001952_Pribevia_Document_Import_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip text for the headline is stored independently of the headline itself and has no
    ''' category-specific serialization attribute.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0001952_Pribevia"), Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Velmetra - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0001952_Pribevia_Document_Import_3ToolTipNormal As String
        Get
            Return LabelHeadline_Interface_CustomerIndividual_0001952_Pribevia_Document_Import_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_Interface_CustomerIndividual_0001952_Pribevia_Document_Import_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#End Region

#Region " - Interfaces - Documents - Document from outside"

#Region " - Interfaces - Documents - Document from outside - EDI"

    ''' <summary>
    ''' The EDI properties are not Overridable, so a derived language class cannot override these
    ''' accessors, only shadow them. Writing the attributes on two lines is equivalent to a single
    ''' attribute list.
    ''' </summary>
    <Category("Interface"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstellen - EDI - schliessen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property btn_Interface_EDI_Cancel As TextType
        Get
            ' The field is spelled with a lower-case cancel while the property uses Cancel. Visual
            ' Basic identifiers are case-insensitive, so both spellings name the same field.
            Return _btn_Interface_EDI_cancel
        End Get
        Set(value As TextType)
            _btn_Interface_EDI_cancel = value
        End Set
    End Property

    ''' <summary>
    ''' The import, export and file-select button captions use the same TextType pattern as the
    ''' cancel caption. Each setter stores Nothing without a check.
    ''' </summary>
    <Category("Interface"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstellen - EDI - importieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property btn_Interface_EDI_import As TextType
        Get
            Return _btn_Interface_EDI_import
        End Get
        Set(value As TextType)
            _btn_Interface_EDI_import = value
        End Set
    End Property

    <Category("Interface"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstellen - EDI - exportieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property btn_Interface_EDI_export As TextType
        Get
            Return _btn_Interface_EDI_export
        End Get
        Set(value As TextType)
            _btn_Interface_EDI_export = value
        End Set
    End Property

    <Category("Interface"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schnittstellen - EDI - Datei auswählen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property btn_Interface_EDI_fileSelect As TextType
        Get
            Return _btn_Interface_EDI_fileSelect
        End Get
        Set(value As TextType)
            _btn_Interface_EDI_fileSelect = value
        End Set
    End Property

    ''' <summary>
    ''' The file label and the header label are Text objects with Content serialization, so a
    ''' designer edits their contents in place rather than replacing them.
    ''' </summary>
    <Category("Interface"), Description("Hier geben Sie die Beschriftung für das Label 'Schnittstellen - EDI - Datei' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property lbl_Interface_EDI_File As Text
        Get
            Return _lbl_Interface_EDI_File
        End Get
        Set(value As Text)
            _lbl_Interface_EDI_File = value
        End Set
    End Property

    <Category("Interface"), Description("Hier geben Sie die Beschriftung für das Label 'Schnittstellen - EDI - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property lbl_Interface_EDI_Header As Text
        Get
            Return _lbl_Interface_EDI_Header
        End Get
        Set(value As Text)
            _lbl_Interface_EDI_Header = value
        End Set
    End Property

    ''' <summary>
    ''' The four search-header labels for agent, customer, delivery document and article each have
    ''' their own field. Changing one search caption never alters another.
    ''' </summary>
    <Category("Interface"), Description("Hier geben Sie die Beschriftung für das Label 'Schnittstellen - EDI - Suche Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property lbl_Interface_EDI_Header_Agent As Text
        Get
            Return _lbl_Interface_EDI_Header_Agent
        End Get
        Set(value As Text)
            _lbl_Interface_EDI_Header_Agent = value
        End Set
    End Property
    <Category("Interface"), Description("Hier geben Sie die Beschriftung für das Label 'Schnittstellen - EDI - Suche Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property lbl_Interface_EDI_Header_Customer As Text
        Get
            Return _lbl_Interface_EDI_Header_Customer
        End Get
        Set(value As Text)
            _lbl_Interface_EDI_Header_Customer = value
        End Set
    End Property
    <Category("Interface"), Description("Hier geben Sie die Beschriftung für das Label 'Schnittstellen - EDI - Suche Lieferschein' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property lbl_Interface_EDI_Header_DeliveryDocument As Text
        Get
            Return _lbl_Interface_EDI_Header_DeliveryDocument
        End Get
        Set(value As Text)
            _lbl_Interface_EDI_Header_DeliveryDocument = value
        End Set
    End Property
    <Category("Interface"), Description("Hier geben Sie die Beschriftung für das Label 'Schnittstellen - EDI - Suche Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property lbl_Interface_EDI_Header_Article As Text
        Get
            Return _lbl_Interface_EDI_Header_Article
        End Get
        Set(value As Text)
            _lbl_Interface_EDI_Header_Article = value
        End Set
    End Property

    ''' <summary>
    ''' From here on, the EDI message properties carry no Category or Description. A property grid
    ''' lists them under its default Misc category without help text, and the designer writes their
    ''' string values with default serialization.
    ''' </summary>
    Public Property msg_Interface_EDI_OtherDate_Header As String
        Get
            Return _msg_Interface_EDI_OtherDate_Header
        End Get
        Set(value As String)
            _msg_Interface_EDI_OtherDate_Header = value
        End Set
    End Property

    ''' <summary>
    ''' The other-date message is held as a header and two parts. These accessors add no spacing or
    ''' line breaks, so any joining of the parts, and what goes between them, is left to the caller.
    ''' </summary>
    Public Property msg_Interface_EDI_OtherDate_part1 As String
        Get
            Return _msg_Interface_EDI_OtherDate_part1
        End Get
        Set(value As String)
            _msg_Interface_EDI_OtherDate_part1 = value
        End Set
    End Property

    Public Property msg_Interface_EDI_OtherDate_part2 As String
        Get
            Return _msg_Interface_EDI_OtherDate_part2
        End Get
        Set(value As String)
            _msg_Interface_EDI_OtherDate_part2 = value
        End Set
    End Property

    ''' <summary>
    ''' The import question is built from several strings: a header, a main text, singular and
    ''' plural document words, and a second part. Each is stored separately and returned unchanged.
    ''' </summary>
    Public Property msg_Interface_EDI_Question_Import_Header As String
        Get
            Return _msg_Interface_EDI_Question_Import_Header
        End Get
        Set(value As String)
            _msg_Interface_EDI_Question_Import_Header = value
        End Set
    End Property

    Public Property msg_Interface_EDI_Question_Import As String
        Get
            Return _msg_Interface_EDI_Question_Import
        End Get
        Set(value As String)
            _msg_Interface_EDI_Question_Import = value
        End Set
    End Property

    ''' <summary>
    ''' The singular and plural document words are kept as two properties, so a translation must
    ''' supply both forms rather than one word with a suffix.
    ''' </summary>
    Public Property msg_Interface_EDI_Question_Import_document As String
        Get
            Return _msg_Interface_EDI_Question_Import_document
        End Get
        Set(value As String)
            _msg_Interface_EDI_Question_Import_document = value
        End Set
    End Property

    Public Property msg_Interface_EDI_Question_Import_documents As String
        Get
            Return _msg_Interface_EDI_Question_Import_documents
        End Get
        Set(value As String)
            _msg_Interface_EDI_Question_Import_documents = value
        End Set
    End Property
    ''' <summary>
    ''' The second part of the import question is independent of the first. A caller that shows the
    ''' question is responsible for ordering and joining the pieces.
    ''' </summary>
    Public Property msg_Interface_EDI_Question_Import_part2 As String
        Get
            Return _msg_Interface_EDI_Question_Import_part2
        End Get
        Set(value As String)
            _msg_Interface_EDI_Question_Import_part2 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the completion message for the import. Like every EDI message here, it is a plain
    ''' field pass-through that accepts Nothing and empty text.
    ''' </summary>
    Public Property msg_Interface_EDI_Answer_ImportComplete As String
        Get
            Return _msg_Interface_EDI_Answer_ImportComplete
        End Get
        Set(value As String)
            _msg_Interface_EDI_Answer_ImportComplete = value
        End Set
    End Property

    ''' <summary>
    ''' The create-answer question has its own header and body, kept apart from the import
    ''' question's header, so the two dialogs can be titled differently.
    ''' </summary>
    Public Property msg_Interface_EDI_Question_Import_CreateAnswer_Header As String
        Get
            Return _msg_Interface_EDI_Question_Import_CreateAnswer_Header
        End Get
        Set(value As String)
            _msg_Interface_EDI_Question_Import_CreateAnswer_Header = value
        End Set
    End Property

    Public Property msg_Interface_EDI_Question_Import_CreateAnswer As String
        Get
            Return _msg_Interface_EDI_Question_Import_CreateAnswer
        End Get
        Set(value As String)
            _msg_Interface_EDI_Question_Import_CreateAnswer = value
        End Set
    End Property

    ''' <summary>
    ''' The answer-created confirmation has a header, a success text and a failure text, all stored
    ''' separately, so success and failure wording can be set independently.
    ''' </summary>
    Public Property msg_Interface_EDI_Answer_Import_CreateAnswerComplete_Header As String
        Get
            Return _msg_Interface_EDI_Answer_Import_CreateAnswerComplete_Header
        End Get
        Set(value As String)
            _msg_Interface_EDI_Answer_Import_CreateAnswerComplete_Header = value
        End Set
    End Property

    Public Property msg_Interface_EDI_Answer_Import_CreateAnswerComplete As String
        Get
            Return _msg_Interface_EDI_Answer_Import_CreateAnswerComplete
        End Get
        Set(value As String)
            _msg_Interface_EDI_Answer_Import_CreateAnswerComplete = value
        End Set
    End Property

    ''' <summary>
    ''' The failure text for answer creation is stored unchanged. No placeholder or error detail is
    ''' inserted by this accessor.
    ''' </summary>
    Public Property msg_Interface_EDI_Answer_Import_CreateAnswerComplete_Fail As String
        Get
            Return _msg_Interface_EDI_Answer_Import_CreateAnswerComplete_Fail
        End Get
        Set(value As String)
            _msg_Interface_EDI_Answer_Import_CreateAnswerComplete_Fail = value
        End Set
    End Property

    ''' <summary>
    ''' The wrong-currency message has its own header and body, following the same header and body
    ''' split as the other EDI messages.
    ''' </summary>
    Public Property msg_Interface_EDI_Wrong_Currency_Header As String
        Get
            Return _msg_Interface_EDI_Wrong_Currency_Header
        End Get
        Set(value As String)
            _msg_Interface_EDI_Wrong_Currency_Header = value
        End Set
    End Property

    Public Property msg_Interface_EDI_Wrong_Currency As String
        Get
            Return _msg_Interface_EDI_Wrong_Currency
        End Get
        Set(value As String)
            _msg_Interface_EDI_Wrong_Currency = value
        End Set
    End Property

    ''' <summary>
    ''' One shared missing-info header serves three separate texts for order number, customer number
    ''' and license data. Each text lives in its own field, so one can be changed without touching
    ''' the others.
    ''' </summary>
    Public Property msg_Interface_EDI_MissingInfo_Header As String
        Get
            Return _msg_Interface_EDI_MissingInfo_Header
        End Get
        Set(value As String)
            _msg_Interface_EDI_MissingInfo_Header = value
        End Set
    End Property

    ''' <summary>
    ''' The missing-order-number text is a plain string, returned exactly as it was stored.
    ''' </summary>
    Public Property msg_Interface_EDI_MissingInfo_OrderNr As String
        Get
            Return _msg_Interface_EDI_MissingInfo_OrderNr
        End Get
        Set(value As String)
            _msg_Interface_EDI_MissingInfo_OrderNr = value
        End Set
    End Property

    Public Property msg_Interface_EDI_MissingInfo_CustomerNr As String
        Get
            Return _msg_Interface_EDI_MissingInfo_CustomerNr
        End Get
        Set(value As String)
            _msg_Interface_EDI_MissingInfo_CustomerNr = value
        End Set
    End Property

    ''' <summary>
    ''' The license-data text is the last of the three missing-info messages and follows the same
    ''' unguarded field pass-through.
    ''' </summary>
    Public Property msg_Interface_EDI_MissingInfo_LicenseData As String
        Get
            Return _msg_Interface_EDI_MissingInfo_LicenseData
        End Get
        Set(value As String)
            _msg_Interface_EDI_MissingInfo_LicenseData = value
        End Set
    End Property

#End Region

#End Region

#End Region

#Region " - Interfaces - Enhancement"

#End Region

#Region " - Interfaces - Incoming"

#End Region

#Region " - Interfaces - Outgoing"

#End Region

#Region " - Interfaces - Web-Shops"

#End Region

#End Region

#Region " - Lists"

#Region " - Lists - Articles"
#End Region

#Region " - Lists - Accounting"
#End Region

#Region " - Lists - Booking"
#End Region

#Region " - Lists - Container"
#End Region

#Region " - Lists - Customers"

#End Region

#Region " - Lists - Items - Methods"
#End Region

#Region " - Lists - Items - Modules"
#End Region

#Region " - Lists - Items - Types"
#End Region

#Region " - Lists - Locations"
#End Region

#Region " - Lists - Pick-List"
#End Region

#Region " - Lists - Permissions - type"
#End Region

#Region " - Lists - ServiceRessources"
#End Region

#End Region

#Region " - Listing Stock Journal"
#End Region

#Region " - Other Languages"



#End Region

#Region " - Plug-In"

#End Region

#Region " - Ribbon"

#End Region

#Region " - Run_prog"

#End Region

#Region " - Setting"

#End Region

#Region " - Windows"

#Region " - Customer"
#End Region

#Region " - SerialNumber"
#End Region

#Region " - Settings"

#Region " - Settings - Documents"

#End Region

#End Region

#End Region

End Class
