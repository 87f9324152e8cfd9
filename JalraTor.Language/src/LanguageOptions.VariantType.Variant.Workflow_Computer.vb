' Holds the captions, list-view column headers, context-menu entries and message texts for the
' variant, variant-set and computer-workflow screens, as part of the LanguageOptions class. The
' Category attributes group these members in a property grid under Variant, VariantType and
' Workflow_Computer, and each Description carries the German help text an editor sees when a
' member is selected. Members marked DesignerSerializationVisibility.Content tell designer
' serialization to write out the contents of the held object rather than treat the property as one
' opaque value. Most members are auto-implemented and Overridable, so a derived options class can
' replace any caption. The workflow block instead routes its members through explicit backing
' members, and only the button caption there refuses Nothing.
Imports System.ComponentModel

Partial Public Class LanguageOptions

#Region "Variant"

    ''' <summary>
    ''' None of the auto-properties in this file has an initializer, so each starts as whatever the
    ''' class's construction assigns, or Nothing if nothing assigns it.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Bild 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Variant_Image2 As Text

    ''' <summary>
    ''' Image labels 2 to 5 share one pattern. A new numbered label needs all three attributes
    ''' copied with it: Category picks the grid group, Description the help text, and Content how
    ''' the designer writes the Text object.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Bild 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Variant_Image3 As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Bild 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Variant_Image4 As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Variante - Bild 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Variant_Image5 As Text


    ''' <summary>
    ''' The prefix names a text box, but the member is still a Text object like the labels above, so
    ''' it is edited and serialized the same way.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Variante - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Variant_Matchcode As Text

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Variante - Sortierung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Variant_Sort As Text

    ''' <summary>
    ''' The list view itself keeps the Text type. Its column headers below switch to plain String
    ''' and hold one caption each.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Variante - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Variant As Text

    ''' <summary>
    ''' Column header captions for the variant list: this one is for the matchcode column and the
    ''' next is for the sort column.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Variante - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Variant_Matchcode As String

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Variante - Sortierung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Variant_Sort As String

    ''' <summary>
    ''' The Description uses vbNewLine so its help shows on two lines in the grid. It tells editors
    ''' to write #return# where a line break is wanted, so the stored string holds that token rather
    ''' than a real newline.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Nachricht für 'Variante - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Variant_Delete As String

    ''' <summary>
    ''' Besides #return#, the help names #Zeit# for the deletion date and time and #Benutzer# for
    ''' the user who deleted the record. For example, the template "Gelöscht am #Zeit##return#von
    ''' #Benutzer#" keeps both tokens in the stored text.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Nachricht für 'Variante - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Variant_Killed As String

    ''' <summary>
    ''' Only #return# is listed for the duplicate-record message, so its help offers no record
    ''' details as tokens.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Nachricht für 'Variante - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Variant_DoubleRecord As String

    ''' <summary>
    ''' Context-menu captions are plain strings, one for editing and one for removing a variant
    ''' entry.
    ''' </summary>
    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Variante - bearbeiten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Variant_Edit As String

    <Category("Variant")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Variante - entfernen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Variant_Delete As String

#End Region

#Region "VariantType"

    ''' <summary>
    ''' Button captions use TextType rather than Text, the same type btn_Workflow_Computer uses
    ''' further down. The Variant region declares no button member.
    ''' </summary>
    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Varianten-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_VariantType As TextType

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Headline As Text

    ''' <summary>
    ''' There are four headline labels for the variant-set screen: the main one, then register,
    ''' search and selection. Each has its own member, so each can carry a different caption.
    ''' </summary>
    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Headline_Register As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Headline_Search As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Headline_Selection As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Matchcode As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bezeichnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Description As Text

    ''' <summary>
    ''' Unlike the Variant region, which starts at Image2, this numbered set runs from Image1 to
    ''' Image5.
    ''' </summary>
    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bild 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Image1 As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bild 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Image2 As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bild 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Image3 As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bild 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Image4 As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Bild 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Image5 As Text


    ''' <summary>
    ''' Each of the five shop headlines is a separate Text member numbered 1 to 5. Adding a sixth
    ''' shop means adding a sixth member with the same attributes.
    ''' </summary>
    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Shop 1 - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Shop1_Headline As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Shop 2 - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Shop2_Headline As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Shop 1 - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Shop3_Headline As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Shop 1 - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Shop4_Headline As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Shop 1 - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Shop5_Headline As Text

    ''' <summary>
    ''' This label pairs with txt_VariantType_Shop_ListingOrder further down, which captions the
    ''' field holding the listing order within the shop.
    ''' </summary>
    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Varianten-Satz - Shop - Reihenfolge im Shop innerhalb der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_VariantType_Shop_ListingOrder As Text


    ''' <summary>
    ''' Text-field captions for the matchcode and description fields, parallel to the lbl_ members
    ''' of the same name.
    ''' </summary>
    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Varianten-Satz - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_VariantType_Matchcode As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Varianten-Satz - Bezeichnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_VariantType_Description As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Varianten-Satz - Shop - Reihenfolge im Shop innerhalb der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_VariantType_Shop_ListingOrder As Text


    ''' <summary>
    ''' The two shop checkboxes, for use as a filter and for use in the listing, are Text objects
    ''' like the labels and are serialized by content.
    ''' </summary>
    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Varianten-Satz - Shop - Einsatz im Shop als Filter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_VariantType_Shop_Filter As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Varianten-Satz - Shop - Einsatz im Shop zur Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_VariantType_Shop_Listing As Text

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Varianten-Satz - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_VariantType As Text

    ''' <summary>
    ''' As in the Variant region, the variant-set column headers are plain strings. Here they cover
    ''' matchcode and description rather than matchcode and sort.
    ''' </summary>
    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Varianten-Satz - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_VariantType_Matchcode As String

    <Category("VariantType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Varianten-Satz - Bezeichnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_VariantType_Description As String

    ''' <summary>
    ''' The three variant-set messages follow the same token rules as their Variant counterparts:
    ''' #return# for a line break, and for the deleted message also #Zeit# and #Benutzer#.
    ''' </summary>
    <Category("VariantType")>
    <Description("Hier geben Sie die Nachricht für 'Varianten-Satz - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_VariantType_Delete As String

    <Category("VariantType")>
    <Description("Hier geben Sie die Nachricht für 'Varianten-Satz - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_VariantType_Killed As String

    <Category("VariantType")>
    <Description("Hier geben Sie die Nachricht für 'Varianten-Satz - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_VariantType_DoubleRecord As String

#End Region

#Region "Workflow/Computer"

    ''' <summary>
    ''' The Category string uses an underscore where the region name uses a slash. The grid groups
    ''' by the attribute, so Workflow_Computer is the group name editors see.
    ''' </summary>
    <Category("Workflow_Computer")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Workflow-Computer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Workflow_Computer As TextType
        Set(value As TextType)
            ' Assigning Nothing is ignored and the previous caption stays in
            ' _btn_Workflow_Computer, so a caller passing Nothing cannot clear a caption already
            ' set.
            If Not IsNothing(value) Then
                _btn_Workflow_Computer = value
            End If
        End Set
        Get
            Return _btn_Workflow_Computer
        End Get
    End Property

    ''' <summary>
    ''' Unlike the button above, this pass-through has no Nothing guard and no
    ''' DesignerSerializationVisibility attribute. Nothing is stored as given, and the designer's
    ''' default Visible setting applies to the string.
    ''' </summary>
    <Category("Workflow_Computer")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Computer-Workflow' an.")>
    Public Overridable Property LabelHeadline_WorkflowComputer_1Normal As String
        Set(value As String)
            ' The value goes straight to its _Private member with no checks, so the getter returns
            ' exactly what was last assigned here.
            LabelHeadline_WorkflowComputer_1Normal_Private = value
        End Set
        Get
            Return LabelHeadline_WorkflowComputer_1Normal_Private
        End Get
    End Property

    ''' <summary>
    ''' This is the tooltip partner of the headline above: one string for the label text and one for
    ''' its tooltip, each with its own backing member.
    ''' </summary>
    <Category("Workflow_Computer")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Computer-Workflow' an.")>
    Public Overridable Property LabelHeadline_WorkflowComputer_3ToolTipNormal As String
        Set(value As String)
            LabelHeadline_WorkflowComputer_3ToolTipNormal_Private = value
        End Set
        Get
            Return LabelHeadline_WorkflowComputer_3ToolTipNormal_Private
        End Get
    End Property

    ''' <summary>
    ''' The register headline repeats the same label-and-tooltip pair for the list of computer
    ''' workflows already created, with its own two backing members.
    ''' </summary>
    <Category("Workflow_Computer")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Computer-Workflow' an.")>
    Public Overridable Property LabelHeadline_WorkflowComputerRegister_1Normal As String
        Set(value As String)
            LabelHeadline_WorkflowComputerRegister_1Normal_Private = value
        End Set
        Get
            Return LabelHeadline_WorkflowComputerRegister_1Normal_Private
        End Get
    End Property

    <Category("Workflow_Computer")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Computer-Workflow' an.")>
    Public Overridable Property LabelHeadline_WorkflowComputerRegister_3ToolTipNormal As String
        Set(value As String)
            ' As with the other pass-throughs, an empty or Nothing tooltip is stored unchanged,
            ' and the getter below returns it as it is.
            LabelHeadline_WorkflowComputerRegister_3ToolTipNormal_Private = value
        End Set
        Get
            Return LabelHeadline_WorkflowComputerRegister_3ToolTipNormal_Private
        End Get
    End Property


    ''' <summary>
    ''' This label captions the option that activates the computer as a cash register for cash
    ''' sales. It is a Text object serialized by content, like the Variant labels.
    ''' </summary>
    <Category("Workflow_Computer")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Computer-Workflow - Computer aktivieren als Kasse (Barverkauf)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_Cash_IsCashRegister As Text


    ''' <summary>
    ''' These are the billing headlines for the article view and the customer view. They are
    ''' separate Text members, so each screen area can carry its own caption.
    ''' </summary>
    <Category("Workflow_Computer")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Computer - Artikelanzeige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_ArticleView_Headline As Text

    <Category("Workflow_Computer")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Computer - Kundenanzeige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_CustomerView_Headline As Text

#End Region

End Class
