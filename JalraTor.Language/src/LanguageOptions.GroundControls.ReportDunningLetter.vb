' Holds captions for several screens as properties of the partial LanguageOptions class. Label and
' radio-button captions are of type Text, button captions are of type TextType, and headlines,
' tooltips and messages are plain Strings. Each property reads and writes one backing field of its
' own, so the properties share no state and can be set in any order. The Category attributes group
' the properties in a property grid, and the German Description attributes give the editor's help
' text. Only the lbl_ setters in the Nordlicht and Taldetro categories ignore Nothing; every other
' setter stores whatever it receives.
Option Strict On
Option Explicit On
Option Infer On

Imports JalraTor.LanguageSupport.WinForm
Imports System.Windows.Forms
Imports System.ComponentModel


Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' This tooltip headline is a plain String, so it has no DesignerSerializationVisibility
    ''' attribute and the designer serializes its value directly. With Option Strict On, only a
    ''' String can be assigned to it without an explicit conversion.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0037177_Fenvovia")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - OBTETRA - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Distributor_Import_3ToolTipNormal As String
        Get
            ' The getter has no fallback, so a Nothing or empty string in the backing field
            ' reaches the caller unchanged.
            Return Me.LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Distributor_Import_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Nothing is stored as given. Because the property is Overridable, a derived language
            ' class can replace this setter, and that can change the check.
            Me.LabelHeadline_Interface_CustomerIndividual_0081234_OBTETRA_Nortaria_Distributor_Import_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of three Workflow_Program captions: one label and two radio buttons for
    ''' the customer-identifier preset. Each has its own field, and nothing here keeps the radio
    ''' captions in step with the label.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Kunden-Kennung (Händler oder Endkunde)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCustomerInlay_SalesIdentifier As Text
        Get
            ' The getter returns the backing field without substitution or defaulting.
            Return Me._lbl_Workflow_Program_DefaultCustomerInlay_SalesIdentifier
        End Get
        Set(ByVal value As Text)
            ' This setter has no Nothing check, so assigning Nothing clears the label caption.
            ' This differs from the guarded Nordlicht and Taldetro labels.
            Me._lbl_Workflow_Program_DefaultCustomerInlay_SalesIdentifier = value
        End Set
    End Property

    ''' <summary>
    ''' This is the trader radio-button caption. Like the consumer caption below, it carries the
    ''' Content serialization attribute, so the designer writes out the members of the Text object
    ''' rather than a reference to it.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Voreinstellung Kunde - Kunde-Kennung - Händler (gewerblich)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DefaultCustomerInlay_SalesIdentifier_Trader As Text
        Get
            Return Me._rad_Workflow_Program_DefaultCustomerInlay_SalesIdentifier_Trader
        End Get
        Set(ByVal value As Text)
            ' Nothing replaces the stored caption here too. There is no guard on either
            ' radio-button caption in this category.
            Me._rad_Workflow_Program_DefaultCustomerInlay_SalesIdentifier_Trader = value
        End Set
    End Property

    ''' <summary>
    ''' This is the consumer radio-button caption, the second option next to the trader caption. The
    ''' two are independent fields under the same Category.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Programm - Voreinstellung Kunde - Kunde-Kennung - Endverbraucher (privat)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DefaultCustomerInlay_SalesIdentifier_Consumer As Text
        Get
            ' The getter returns the field as it is. Nothing here shows which of the two
            ' radio-button captions belongs to a preselected choice.
            Return Me._rad_Workflow_Program_DefaultCustomerInlay_SalesIdentifier_Consumer
        End Get
        Set(ByVal value As Text)
            Me._rad_Workflow_Program_DefaultCustomerInlay_SalesIdentifier_Consumer = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first guarded property in the file. Its setter keeps the old caption when it is
    ''' given Nothing.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0081279_Nordlicht")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Nordlicht - Info zur Auswahl der Abgleich-Datei' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0081279_Endspurt_ImportFileSelection As Text
        Get
            Return Me._lbl_Interface_CustomerIndividual_0081279_Endspurt_ImportFileSelection
        End Get
        Set(ByVal value As Text)
            ' Worked case: if the field holds caption A and the setter receives Nothing, the field
            ' still holds A; if it receives a Text B, it holds B. A loader that passes Nothing for
            ' a missing entry therefore cannot blank this label, and clearing the label takes a
            ' non-Nothing value.
            If value IsNot Nothing Then
                Me._lbl_Interface_CustomerIndividual_0081279_Endspurt_ImportFileSelection = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Nordlicht headline is a String, and String setters are never guarded in this file. The
    ''' Nothing check on the label above does not apply here.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0081279_Nordlicht")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Nordlicht - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0081279_Endspurt_Import_1Normal As String
        Get
            Return Me.LabelHeadline_Interface_CustomerIndividual_0081279_Endspurt_Import_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.LabelHeadline_Interface_CustomerIndividual_0081279_Endspurt_Import_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip and the headline above are separate fields. Setting one leaves the other
    ''' untouched, so both must be assigned for the headline and its tooltip to match.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0081279_Nordlicht")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Nordlicht - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0081279_Endspurt_Import_3ToolTipNormal As String
        Get
            Return Me.LabelHeadline_Interface_CustomerIndividual_0081279_Endspurt_Import_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.LabelHeadline_Interface_CustomerIndividual_0081279_Endspurt_Import_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The message for a missing article type is returned verbatim. Its Description names no
    ''' placeholder, and neither accessor changes the text.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0081279_Nordlicht")>
    <Description("Hier geben Sie die Nachricht für das 'Schnittstellen - Nordlicht - Info zur fehlenden Artikel-Typ' ein.")>
    Public Overridable Property Message_Interface_CustomerIndividual_0081279_Endspurt_ArticleTypeNotFound As String
        Get
            Return Me.Message_Interface_CustomerIndividual_0081279_Endspurt_ArticleTypeNotFound_Private
        End Get
        Set(ByVal value As String)
            Me.Message_Interface_CustomerIndividual_0081279_Endspurt_ArticleTypeNotFound_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Taldetro file-selection label is guarded the same way as the Nordlicht one. A Nothing
    ''' assignment is silently dropped, not stored.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0090694_Taldetro")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Taldetro - Info zur Auswahl der Abgleich-Datei' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0090694_Taldetro_Document_ImportFileSelection As Text
        Get
            Return Me._lbl_Interface_CustomerIndividual_0090694_Taldetro_Document_ImportFileSelection
        End Get
        Set(ByVal value As Text)
            ' Because of this check, the getter returns Nothing only when no non-Nothing value has
            ' been assigned since the field was last set.
            If value IsNot Nothing Then
                Me._lbl_Interface_CustomerIndividual_0090694_Taldetro_Document_ImportFileSelection = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The document-type label heads the three radio captions further down: offering, order and
    ''' bill.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0090694_Taldetro")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Taldetro - Beleg-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0090694_Taldetro_Document_DocType As Text
        Get
            Return Me._lbl_Interface_CustomerIndividual_0090694_Taldetro_Document_DocType
        End Get
        Set(ByVal value As Text)
            If value IsNot Nothing Then
                ' Only a non-Nothing Text reaches the field. Otherwise the previous caption stays
                ' in place.
                Me._lbl_Interface_CustomerIndividual_0090694_Taldetro_Document_DocType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the duplicate-document check in the Taldetro category.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0090694_Taldetro")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Taldetro - Doppelte Beleg-Kontrolle' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0090694_Taldetro_Document_ExistControl As Text
        Get
            Return Me._lbl_Interface_CustomerIndividual_0090694_Taldetro_Document_ExistControl
        End Get
        Set(ByVal value As Text)
            ' Guarded like the other Taldetro labels: only a non-Nothing Text replaces the
            ' stored one.
            If value IsNot Nothing Then
                Me._lbl_Interface_CustomerIndividual_0090694_Taldetro_Document_ExistControl = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This Taldetro headline is a String with an unguarded setter, unlike the three Taldetro
    ''' labels above it.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0090694_Taldetro")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Taldetro - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0090694_Taldetro_Document_Import_1Normal As String
        Get
            Return Me.LabelHeadline_Interface_CustomerIndividual_0090694_Taldetro_Document_Import_1Normal_Private
        End Get
        Set(ByVal value As String)
            Me.LabelHeadline_Interface_CustomerIndividual_0090694_Taldetro_Document_Import_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the Taldetro headline has its own field, separate from the headline text.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0090694_Taldetro")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Taldetro - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0090694_Taldetro_Document_Import_3ToolTipNormal As String
        Get
            Return Me.LabelHeadline_Interface_CustomerIndividual_0090694_Taldetro_Document_Import_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Me.LabelHeadline_Interface_CustomerIndividual_0090694_Taldetro_Document_Import_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of three document-type radio captions. None of the three setters filters
    ''' Nothing, so each can be cleared by assignment.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0090694_Taldetro")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Schnittstellen - Taldetro - Beleg-Art - Angebot' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_CustomerIndividual_0090694_Taldetro_Document_Type_Offering As Text
        Get
            Return Me._rad_Interface_CustomerIndividual_0090694_Taldetro_Document_Type_Offering
        End Get
        Set(ByVal value As Text)
            ' Unlike the Taldetro label setters above, this setter stores Nothing as given.
            ' Code that reads the offering caption must allow for a Nothing result.
            Me._rad_Interface_CustomerIndividual_0090694_Taldetro_Document_Type_Offering = value
        End Set
    End Property

    ''' <summary>
    ''' This is the order radio caption. It stores Nothing as given, like the offering caption.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0090694_Taldetro")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Schnittstellen - Taldetro - Beleg-Art - Auftrag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_CustomerIndividual_0090694_Taldetro_Document_Type_Order As Text
        Get
            Return Me._rad_Interface_CustomerIndividual_0090694_Taldetro_Document_Type_Order
        End Get
        Set(ByVal value As Text)
            ' Assigning Nothing here clears the caption, because no guard keeps the previous
            ' value.
            Me._rad_Interface_CustomerIndividual_0090694_Taldetro_Document_Type_Order = value
        End Set
    End Property

    ''' <summary>
    ''' This is the bill radio caption, the third document-type option. It follows the same
    ''' unguarded pattern.
    ''' </summary>
    <Category("Interface_CustomerIndividual_0090694_Taldetro")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Schnittstellen - Taldetro - Beleg-Art - Rechnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Interface_CustomerIndividual_0090694_Taldetro_Document_Type_Bill As Text
        Get
            Return Me._rad_Interface_CustomerIndividual_0090694_Taldetro_Document_Type_Bill
        End Get
        Set(ByVal value As Text)
            Me._rad_Interface_CustomerIndividual_0090694_Taldetro_Document_Type_Bill = value
        End Set
    End Property

    ''' <summary>
    ''' The GroundControls category starts here with the captions of the column-configuration and
    ''' export-info views. Each caption is stored independently.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Spalten konfigurieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ListViewColumnConfiguration_Headline As Text
        Get
            Return Me._lbl_ListViewColumnConfiguration_Headline
        End Get
        Set(ByVal value As Text)
            Me._lbl_ListViewColumnConfiguration_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The export-info headline has its own field, separate from the column-configuration headline.
    ''' Changing one does not affect the other.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Spalten konfigurieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ListViewExportInfo_Headline As Text
        Get
            Return Me._lbl_ListViewExportInfo_Headline
        End Get
        Set(ByVal value As Text)
            Me._lbl_ListViewExportInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the width input of the column configuration. The width column header
    ''' in the list view is a separate String property further down.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Breite' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ListViewColumnConfiguration_WidthCaption As Text
        Get
            Return Me._lbl_ListViewColumnConfiguration_WidthCaption
        End Get
        Set(ByVal value As Text)
            Me._lbl_ListViewColumnConfiguration_WidthCaption = value
        End Set
    End Property

    ''' <summary>
    ''' The error label of the export-info view is held as a Text like the other labels. Its setter
    ''' has no Nothing check.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Breite' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ListViewExportInfo_Error As Text
        Get
            Return Me._lbl_ListViewExportInfo_Error
        End Get
        Set(ByVal value As Text)
            Me._lbl_ListViewExportInfo_Error = value
        End Set
    End Property

    ''' <summary>
    ''' The button captions switch from Text to TextType. With Option Strict On, a Text value cannot
    ''' be assigned here without an explicit conversion.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ganz oben' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ListViewColumnConfiguration_ToTop As TextType
        Get
            Return Me._btn_ListViewColumnConfiguration_ToTop
        End Get
        Set(ByVal value As TextType)
            Me._btn_ListViewColumnConfiguration_ToTop = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the 'Aufwärts' move button. It sits between the to-top and down
    ''' buttons in declaration order.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Aufwärts' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ListViewColumnConfiguration_Up As TextType
        Get
            Return Me._btn_ListViewColumnConfiguration_Up
        End Get
        Set(ByVal value As TextType)
            Me._btn_ListViewColumnConfiguration_Up = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the 'Abwärts' move button. It is stored independently of the other
    ''' three move buttons.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Abwärts' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ListViewColumnConfiguration_Down As TextType
        Get
            Return Me._btn_ListViewColumnConfiguration_Down
        End Get
        Set(ByVal value As TextType)
            Me._btn_ListViewColumnConfiguration_Down = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last of the four move-button captions.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ganz unten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ListViewColumnConfiguration_ToBottom As TextType
        Get
            Return Me._btn_ListViewColumnConfiguration_ToBottom
        End Get
        Set(ByVal value As TextType)
            Me._btn_ListViewColumnConfiguration_ToBottom = value
        End Set
    End Property

    ''' <summary>
    ''' The activate and deactivate captions are two separate fields. Nothing here ties one to the
    ''' other.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Aktivieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ListViewColumnConfiguration_Activate As TextType
        Get
            Return Me._btn_ListViewColumnConfiguration_Activate
        End Get
        Set(ByVal value As TextType)
            Me._btn_ListViewColumnConfiguration_Activate = value
        End Set
    End Property

    ''' <summary>
    ''' This is the deactivate button caption. It is unguarded, like every TextType setter in this
    ''' file.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Deaktivieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ListViewColumnConfiguration_Deactivate As TextType
        Get
            Return Me._btn_ListViewColumnConfiguration_Deactivate
        End Get
        Set(ByVal value As TextType)
            Me._btn_ListViewColumnConfiguration_Deactivate = value
        End Set
    End Property

    ''' <summary>
    ''' The property is named Save, but its Description names the button 'OK'. Editors find it in
    ''' the grid under that description.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'OK' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ListViewColumnConfiguration_Save As TextType
        Get
            Return Me._btn_ListViewColumnConfiguration_Save
        End Get
        Set(ByVal value As TextType)
            Me._btn_ListViewColumnConfiguration_Save = value
        End Set
    End Property

    ''' <summary>
    ''' This is the cancel button caption of the column-configuration view.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Abbrechen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ListViewColumnConfiguration_Cancel As TextType
        Get
            Return Me._btn_ListViewColumnConfiguration_Cancel
        End Get
        Set(ByVal value As TextType)
            Me._btn_ListViewColumnConfiguration_Cancel = value
        End Set
    End Property

    ''' <summary>
    ''' This list-view column header is a plain String, so the designer serializes its value
    ''' directly rather than its content.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Name' an.")>
    Public Overridable Property ListViewHeadline_ListViewColumnConfiguration_Name As String
        Get
            Return Me._ListViewHeadline_ListViewColumnConfiguration_Name
        End Get
        Set(ByVal value As String)
            Me._ListViewHeadline_ListViewColumnConfiguration_Name = value
        End Set
    End Property

    ''' <summary>
    ''' This is the width column header of the column-configuration list. It is separate from the
    ''' width label caption above.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Breite' an.")>
    Public Overridable Property ListViewHeadline_ListViewColumnConfiguration_Width As String
        Get
            Return Me._ListViewHeadline_ListViewColumnConfiguration_Width
        End Get
        Set(ByVal value As String)
            Me._ListViewHeadline_ListViewColumnConfiguration_Width = value
        End Set
    End Property

    ''' <summary>
    ''' The Description calls this the name used for a column that has no title. The getter returns
    ''' only the stored string and does not check whether a title exists.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Bezeichnung einer Spalte ohne Titel ein.")>
    Public Overridable Property ColumnConfiguration_UnnamedColumnText As String
        Get
            Return Me._ColumnConfiguration_UnnamedColumnText
        End Get
        Set(ByVal value As String)
            Me._ColumnConfiguration_UnnamedColumnText = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of four export-info status strings. Each has its own field, and none of
    ''' their accessors changes the text.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Bezeichnung einer Spalte ohne Titel ein.")>
    Public Overridable Property ExportInfo_CalculatingText As String
        Get
            Return Me._ExportInfo_CalculatingText
        End Get
        Set(ByVal value As String)
            Me._ExportInfo_CalculatingText = value
        End Set
    End Property

    ''' <summary>
    ''' This is the export-header status text. Its setter stores any String, including Nothing.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Bezeichnung einer Spalte ohne Titel ein.")>
    Public Overridable Property ExportInfo_ExportHeaderText As String
        Get
            Return Me._ExportInfo_ExportHeaderText
        End Get
        Set(ByVal value As String)
            Me._ExportInfo_ExportHeaderText = value
        End Set
    End Property

    ''' <summary>
    ''' This is the export-row status text. The accessors add no counts or numbers to it.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Bezeichnung einer Spalte ohne Titel ein.")>
    Public Overridable Property ExportInfo_ExportRowText As String
        Get
            Return Me._ExportInfo_ExportRowText
        End Get
        Set(ByVal value As String)
            Me._ExportInfo_ExportRowText = value
        End Set
    End Property

    ''' <summary>
    ''' This is the finish status text of the export-info view. It is the last of the four strings
    ''' in this group.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Bezeichnung einer Spalte ohne Titel ein.")>
    Public Overridable Property ExportInfo_FinishText As String
        Get
            Return Me._ExportInfo_FinishText
        End Get
        Set(ByVal value As String)
            Me._ExportInfo_FinishText = value
        End Set
    End Property

    ''' <summary>
    ''' This String carries DesignerSerializationVisibility.Content like the Text properties do. Its
    ''' Description documents the #return# token as a line-break marker.
    ''' </summary>
    <Category("GroundControls")>
    <Description("Hier geben Sie die Nachricht für 'Export - Abbruch' ein." &
                         ControlChars.CrLf &
                         "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Export_Cancel As String
        Get
            ' The stored text is returned with #return# still in it, so whoever displays the
            ' message must replace the token. For example, "A#return#B" comes back exactly as
            ' "A#return#B".
            Return Me._msg_Export_Cancel
        End Get
        Set(ByVal value As String)
            Me._msg_Export_Cancel = value
        End Set
    End Property

    ''' <summary>
    ''' The ReportDunningLetter category starts here. All of its properties are Text captions with
    ''' unguarded setters.
    ''' </summary>
    <Category("ReportDunningLetter")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Mahnungen - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportDunningLetter_Headline As Text
        Get
            Return Me._lbl_ReportDunningLetter_Headline
        End Get
        Set(ByVal value As Text)
            Me._lbl_ReportDunningLetter_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The Register label has a field separate from the headline above, although the two
    ''' Descriptions name the same caption.
    ''' </summary>
    <Category("ReportDunningLetter")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Mahnungen - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportDunningLetter_Register As Text
        Get
            Return Me._lbl_ReportDunningLetter_Register
        End Get
        Set(ByVal value As Text)
            Me._lbl_ReportDunningLetter_Register = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline for the criteria-selection area of the dunning report.
    ''' </summary>
    <Category("ReportDunningLetter")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Mahnungen - Auswahl der Kriterien' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportDunningLetter_Filter_Headline As Text
        Get
            Return Me._lbl_ReportDunningLetter_Filter_Headline
        End Get
        Set(ByVal value As Text)
            Me._lbl_ReportDunningLetter_Filter_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for choosing which dunning letter to produce.
    ''' </summary>
    <Category("ReportDunningLetter")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Mahnungen - Auswahl der Mahnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportDunningLetter_Selection As Text
        Get
            Return Me._lbl_ReportDunningLetter_Selection
        End Get
        Set(ByVal value As Text)
            Me._lbl_ReportDunningLetter_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for whether an existing dunning status is taken into account. Only the
    ''' caption is stored here, not the choice itself.
    ''' </summary>
    <Category("ReportDunningLetter")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Mahnungen - Angabe ob bestehender Mahnstatus beachtet werden soll' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportDunningLetter_NoticeDunningStatus As Text
        Get
            Return Me._lbl_ReportDunningLetter_NoticeDunningStatus
        End Get
        Set(ByVal value As Text)
            Me._lbl_ReportDunningLetter_NoticeDunningStatus = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the overdue-days criterion. The matching text-box caption is a
    ''' separate property at the end of the class.
    ''' </summary>
    <Category("ReportDunningLetter")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Mahnungen - Auswahl - Zahlungsziel überschritten um ? Tage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportDunningLetter_TermExceededDays As Text
        Get
            Return Me._lbl_ReportDunningLetter_TermExceededDays
        End Get
        Set(ByVal value As Text)
            Me._lbl_ReportDunningLetter_TermExceededDays = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the open-items threshold. The trailing "&gt;= " in its Description is
    ''' help text only and is not added to the caption.
    ''' </summary>
    <Category("ReportDunningLetter")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Mahnungen - Auswahl - Offene Posten >= ' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportDunningLetter_VoucherAccountingGreaterLike As Text
        Get
            Return Me._lbl_ReportDunningLetter_VoucherAccountingGreaterLike
        End Get
        Set(ByVal value As Text)
            Me._lbl_ReportDunningLetter_VoucherAccountingGreaterLike = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for whether dunning costs are added in the calculation.
    ''' </summary>
    <Category("ReportDunningLetter")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Mahnungen - Mahnkosten zur Berechnung hinzuaddieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportDunningLetter_AddDunningCosts As Text
        Get
            Return Me._lbl_ReportDunningLetter_AddDunningCosts
        End Get
        Set(ByVal value As Text)
            Me._lbl_ReportDunningLetter_AddDunningCosts = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the current dunning charge added to the letter being written. It holds
    ''' only the caption; no amount is stored here.
    ''' </summary>
    <Category("ReportDunningLetter")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Mahnungen - Aktuelle Mahnkosten die für die geschriebene Mahnung hinzuaddiert werden soll' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportDunningLetter_DunningCharge As Text
        Get
            Return Me._lbl_ReportDunningLetter_DunningCharge
        End Get
        Set(ByVal value As Text)
            Me._lbl_ReportDunningLetter_DunningCharge = value
        End Set
    End Property

    ''' <summary>
    ''' The Description documents the #basis# token, which stands for the field the dunning
    ''' selection is based on.
    ''' </summary>
    <Category("ReportDunningLetter")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Mahnungen - Info welche Basis zur Ermittlung der Mahnungen genutzt wird' ein." &
                         ControlChars.CrLf &
                         "Platzhalter #basis# - für Angabe des Feldes welches Zugrunde gelegt wird")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReportDunningLetter_DunningBaseInfo As Text
        Get
            ' The caption comes back with #basis# untouched, so the code that shows it must insert
            ' the field name.
            Return Me._lbl_ReportDunningLetter_DunningBaseInfo
        End Get
        Set(ByVal value As Text)
            Me._lbl_ReportDunningLetter_DunningBaseInfo = value
        End Set
    End Property

    ''' <summary>
    ''' This text-box caption shares its Description wording with the overdue-days label but uses
    ''' its own field. Setting one leaves the other unchanged.
    ''' </summary>
    <Category("ReportDunningLetter")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Mahnungen - Auswahl - Zahlungsziel überschritten um ? Tage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ReportDunningLetter_TermExceededDays As Text
        Get
            Return Me._txt_ReportDunningLetter_TermExceededDays
        End Get
        Set(ByVal value As Text)
            Me._txt_ReportDunningLetter_TermExceededDays = value
        End Set
    End Property

End Class
