' Holds the caption and message texts for a distributor provision-info view, two customer-specific
' interface screens and the user workflow settings tabs, as overridable properties of a partial
' language class that implements iLanguage_KanBan. Each property carries a Category attribute that
' groups it by screen in a PropertyGrid, and a German Description shown there as help for whoever
' enters the text. Most entries are auto-implemented and store whatever is assigned, Nothing
' included. The label entries of the two interface groups wrap named backing fields and ignore
' Nothing, while the headline and tooltip strings beside them do not. Message entries hold raw
' templates whose #...# placeholders are listed in their Description, and no property here
' replaces those tokens.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' Auto-implemented, so assigning Nothing really clears the caption, unlike the guarded labels
    ''' further down. DesignerSerializationVisibility.Content makes the designer serializer write
    ''' out the members of the returned Text object instead of assigning a new reference to the
    ''' property.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_ProvisionInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provisions-Info - Agentur-Rabattsatz' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_ProvisionInfo_AgencyProvision As Text

    ''' <summary>
    ''' Agent counterpart of the agency rate caption above. Per the Descriptions the two differ only
    ''' in agency versus agent, and each holds its own Text, so changing one leaves the other
    ''' untouched.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_ProvisionInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Lieferant - Provisions-Info - Vertreter-Rabattsatz' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Distributor_ProvisionInfo_AgentProvision As Text

    ''' <summary>
    ''' The first of three radio captions, Scale, Difference and Balance, that label the options of
    ''' the one discount-type choice named in their Descriptions. Adding or dropping an option on
    ''' that choice means adding or dropping a matching property here.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_ProvisionInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Provisions-Info - Rabatt-Art - StaffelRabattberechnung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Distributor_ProvisionInfo_ProvisionTypeScale As Text

    ''' <summary>
    ''' Second option of the discount-type choice. It is stored independently of its siblings, so
    ''' nothing here keeps the three captions consistent with each other.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_ProvisionInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Provisions-Info - Rabatt-Art - DifferenzRabattberechnung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Distributor_ProvisionInfo_ProvisionTypeDifference As Text

    ''' <summary>
    ''' Third and last option of the discount-type choice.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_ProvisionInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Provisions-Info - Rabatt-Art - AbgleichRabattberechnung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Distributor_ProvisionInfo_ProvisionTypeBalance As Text

    ''' <summary>
    ''' The calculation-basis captions come in two pairs, agency (this and the next) and agent (the
    ''' two after). Each pair offers "net" and "net less discount" as its two options.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_ProvisionInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Provisions-Info - Agentur-Berechnungsgrundlage - von Netto' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Distributor_ProvisionInfo_AgencyCalculationTypeNet As Text

    ''' <summary>
    ''' The Description's "NettoNetto (Netto abz. Rabatt)" is spelled as NetLessDiscount in the
    ''' property name. Search by the name, not by the German text, when tracing its use.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_ProvisionInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Provisions-Info - Agentur-Berechnungsgrundlage - von NettoNetto (Netto abz. Rabatt)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Distributor_ProvisionInfo_AgencyCalculationTypeNetLessDiscount As Text

    ''' <summary>
    ''' Agent pair, first option. Same Text type and attributes as the agency pair, so the two pairs
    ''' can be edited side by side in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_ProvisionInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Provisions-Info - Vertreter-Berechnungsgrundlage - von Netto' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Distributor_ProvisionInfo_AgentCalculationTypeNet As Text

    ''' <summary>
    ''' Closes the agent pair and the radio captions of this category.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_ProvisionInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Lieferant - Provisions-Info - Vertreter-Berechnungsgrundlage - von NettoNetto (Netto abz. Rabatt)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Distributor_ProvisionInfo_AgentCalculationTypeNetLessDiscount As Text

    ''' <summary>
    ''' Messages are plain String, not Text, because they are templates rather than control
    ''' captions. The Description is joined with vbNewLine inside the attribute. That is legal only
    ''' because vbNewLine is a constant, which keeps the whole argument a compile-time constant
    ''' expression. This template lists only the #return# token.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_ProvisionInfo"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Provisions-Info - Löschen' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_ProvisionInfo_Delete As String

    ''' <summary>
    ''' Besides #return#, this template lists #Zeit# for the deletion date and time and #Benutzer#
    ''' for the deleting user. The property stores the text unchanged, so a translation should keep
    ''' these tokens exactly as the Description spells them, German names and # signs included.
    ''' </summary>
    <System.ComponentModel.Category("Main_Distributor_ProvisionInfo"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Lieferant - Provisions-Info - Bereits Gelöscht' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_ProvisionInfo_Killed As String

    ''' <summary>
    ''' The category name is used exactly as written. The Obtatia and Zenreza groups share one
    ''' layout: a file-selection label, further labels, then a headline with its tooltip.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0000368_Obtatia"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Obtatia - Info zur Auswahl der Abgleich-Datei' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000368_Obtatia_Document_ImportFileSelection As Text
        Get
            ' Returns the backing field as it stands, with no lazy creation. A read before any
            ' successful assignment yields the field's initial value.
            Return _lbl_Interface_CustomerIndividual_0000368_Obtatia_Document_ImportFileSelection
        End Get
        Set(value As Text)
            ' A Nothing assignment exits before touching the field. So once a caption is set, it
            ' cannot be cleared through this setter: a second assignment of Nothing leaves the
            ' first Text in place. A derived class that overrides the setter drops this guard
            ' unless it calls MyBase.
            If value Is Nothing Then Exit Property
            ' Only non-Nothing values reach this assignment, so the field changes only to a real
            ' Text.
            _lbl_Interface_CustomerIndividual_0000368_Obtatia_Document_ImportFileSelection = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the duplicate-document check of the 0000368 group. It uses the same guarded
    ''' getter/setter pattern as the file-selection label above.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0000368_Obtatia"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Obtatia - Doppelte Beleg-Kontrolle' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0000368_Obtatia_Document_ExistControl As Text
        Get
            ' Plain read of the backing field, as for the file-selection label.
            Return _lbl_Interface_CustomerIndividual_0000368_Obtatia_Document_ExistControl
        End Get
        Set(value As Text)
            ' Same Nothing guard: assigning Nothing keeps the previously stored caption.
            If value Is Nothing Then Exit Property
            ' Reached only with a non-Nothing value.
            _lbl_Interface_CustomerIndividual_0000368_Obtatia_Document_ExistControl = value
        End Set
    End Property

    ''' <summary>
    ''' Headline text is a String with no DesignerSerializationVisibility attribute, so the
    ''' designer's default visibility applies. The setter stores Nothing as readily as any other
    ''' value, and the getter then returns it. The _1Normal and _3ToolTipNormal suffixes pair this
    ''' headline with its tooltip below.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0000368_Obtatia"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Obtatia - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0000368_Obtatia_Document_Import_1Normal As String
        Get
            ' The backing fields of the headline entries use a _Private suffix rather than the
            ' leading underscore of the Text fields. A rename must update the field in both the
            ' getter and the setter.
            Return LabelHeadline_Interface_CustomerIndividual_0000368_Obtatia_Document_Import_1Normal_Private
        End Get
        Set(value As String)
            ' Unconditional write: an empty string and Nothing are both stored as given.
            LabelHeadline_Interface_CustomerIndividual_0000368_Obtatia_Document_Import_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip companion of the headline above. It matches only through the shared name stem and
    ''' the _3ToolTipNormal suffix.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0000368_Obtatia"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Obtatia - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0000368_Obtatia_Document_Import_3ToolTipNormal As String
        Get
            ' Returns the tooltip field directly.
            Return LabelHeadline_Interface_CustomerIndividual_0000368_Obtatia_Document_Import_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores any value, Nothing included.
            LabelHeadline_Interface_CustomerIndividual_0000368_Obtatia_Document_Import_3ToolTipNormal_Private = value
        End Set
    End Property

    ' ##################################
    ' #### Interface_CustomerIndividual_0003095_Zenreza
    ' ##################################

    <System.ComponentModel.Category("Interface_CustomerIndividual_0003095_Zenreza"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Zenreza - Info zur Auswahl der Abgleich-Datei' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0003095_Zenreza_ImportFileSelection As Text
        Get
            ' The 0003095 group repeats the guarded label pattern with three labels instead of
            ' two. Its names lack the _Document_ segment that the 0000368 names carry, so copying
            ' one group to make another needs that segment checked.
            Return _lbl_Interface_CustomerIndividual_0003095_Zenreza_ImportFileSelection
        End Get
        Set(value As Text)
            ' Nothing is ignored here too, keeping the earlier file-selection caption.
            If value Is Nothing Then Exit Property
            ' Written only for a non-Nothing Text.
            _lbl_Interface_CustomerIndividual_0003095_Zenreza_ImportFileSelection = value
        End Set
    End Property

    ''' <summary>
    ''' Shop-selection label of the 0003095 group, with the same guard pattern.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003095_Zenreza"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Zenreza - Shop-Auswahl' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0003095_Zenreza_Shop As Text
        Get
            ' Plain field read.
            Return _lbl_Interface_CustomerIndividual_0003095_Zenreza_Shop
        End Get
        Set(value As Text)
            ' Assigning Nothing leaves the shop caption as it was.
            If value Is Nothing Then Exit Property
            ' Reached only with a real Text.
            _lbl_Interface_CustomerIndividual_0003095_Zenreza_Shop = value
        End Set
    End Property

    ''' <summary>
    ''' Image-path label, the third guarded label of the group.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003095_Zenreza"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Schnittstellen - Zenreza - Bild-Pfad' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Interface_CustomerIndividual_0003095_Zenreza_ImagePath As Text
        Get
            ' Plain field read.
            Return _lbl_Interface_CustomerIndividual_0003095_Zenreza_ImagePath
        End Get
        Set(value As Text)
            ' A Nothing assignment exits early, so the image-path caption cannot be cleared this
            ' way.
            If value Is Nothing Then Exit Property
            ' Only non-Nothing values are stored.
            _lbl_Interface_CustomerIndividual_0003095_Zenreza_ImagePath = value
        End Set
    End Property

    ''' <summary>
    ''' Headline of the 0003095 group. Like its 0000368 counterpart, it is a plain String without a
    ''' Nothing guard.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003095_Zenreza"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Zenreza - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0003095_Zenreza_Import_1Normal As String
        Get
            ' Returns the _Private field as stored.
            Return LabelHeadline_Interface_CustomerIndividual_0003095_Zenreza_Import_1Normal_Private
        End Get
        Set(value As String)
            ' Stores any value, Nothing included.
            LabelHeadline_Interface_CustomerIndividual_0003095_Zenreza_Import_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Like the Obtatia tooltip, this entry has no visibility attribute and no Nothing guard.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003095_Zenreza"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Schnittstellen - Zenreza - Abgleich' an.")>
    Public Overridable Property LabelHeadline_Interface_CustomerIndividual_0003095_Zenreza_Import_3ToolTipNormal As String
        Get
            ' Reads the tooltip field directly.
            Return LabelHeadline_Interface_CustomerIndividual_0003095_Zenreza_Import_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Unconditional write of the tooltip text.
            LabelHeadline_Interface_CustomerIndividual_0003095_Zenreza_Import_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Template listing two tokens, #return# and #count#, the latter for the number of found
    ''' records. Like every message here, the property stores and returns the raw template.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003095_Zenreza"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstellen - Zenreza - Datensätze gefunden' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch" & vbNewLine &
                                       "Platzhalter #count# - für ANzahl der gefundenen Datensätze"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_CustomerIndividual_0003095_Zenreza_RecordFound As String

    ''' <summary>
    ''' Lists the same two tokens as the found-records message. The Description joins its three
    ''' lines with vbNewLine constants, so they appear as separate lines in the grid's help pane.
    ''' </summary>
    <System.ComponentModel.Category("Interface_CustomerIndividual_0003095_Zenreza"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Schnittstellen - Zenreza - Datensätze aktualisiert' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch" & vbNewLine &
                                       "Platzhalter #count# - für ANzahl der gefundenen Datensätze"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Interface_CustomerIndividual_0003095_Zenreza_RecordUpdated As String


    ''' <summary>
    ''' The first of eight labels, one per entity kind: customer, distributor, agent, association,
    ''' producer, object, user and article. The tab captions that follow repeat the same eight kinds
    ''' in the same order. Adding a kind means adding both a label and a tab entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Kunde - Standard Option' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultMainInlay_CustomerStandardOptionSelection As Text

    ''' <summary>
    ''' Distributor label. It is a Text caption, while its tab counterpart further down is a plain
    ''' String.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Lieferant - Standard Option' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultMainInlay_DistributorStandardOptionSelection As Text

    ''' <summary>
    ''' Agent label, auto-implemented like the rest of this category, so Nothing is accepted.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Vertreter - Standard Option' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultMainInlay_AgentStandardOptionSelection As Text

    ''' <summary>
    ''' Association label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Verband - Standard Option' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultMainInlay_AssociationStandardOptionSelection As Text

    ''' <summary>
    ''' Producer label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Hersteller - Standard Option' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultMainInlay_ProducerStandardOptionSelection As Text

    ''' <summary>
    ''' Object label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Objekt - Standard Option' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultMainInlay_ObjectStandardOptionSelection As Text

    ''' <summary>
    ''' User label; the Description calls this kind "Mitarbeiter".
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard Option' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultMainInlay_UserStandardOptionSelection As Text

    ''' <summary>
    ''' Article label, last of the eight.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Artikel - Standard Option' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DefaultMainInlay_ArticleStandardOptionSelection As Text

    ''' <summary>
    ''' The first of the eight tab captions matching the labels above by their name suffix. Tab
    ''' captions are Strings rather than Text.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - Programm - Voreinstellung Kunde' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_DefaultMainInlay_Customer As String

    ''' <summary>
    ''' Distributor tab, counterpart of the distributor label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - Programm - Voreinstellung Lieferant' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_DefaultMainInlay_Distributor As String

    ''' <summary>
    ''' Agent tab.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - Programm - Voreinstellung Vertreter' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_DefaultMainInlay_Agent As String

    ''' <summary>
    ''' Association tab.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - Programm - Voreinstellung Verband' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_DefaultMainInlay_Association As String

    ''' <summary>
    ''' Producer tab.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - Programm - Voreinstellung Hersteller' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_DefaultMainInlay_Producer As String

    ''' <summary>
    ''' Object tab.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - Programm - Voreinstellung Objekt' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_DefaultMainInlay_Object As String

    ''' <summary>
    ''' User tab.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - Programm - Voreinstellung Mitarbeiter' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_DefaultMainInlay_User As String

    ''' <summary>
    ''' Article tab, closing the eight DefaultMainInlay tabs.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - Programm - Voreinstellung Artikel' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_DefaultMainInlay_Article As String

    ''' <summary>
    ''' Calendar, time-tracking and KanBan are settings tabs without the DefaultMainInlay segment
    ''' and without a matching label entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - Programm - Einstellung Kalender' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_Calendar As String

    ''' <summary>
    ''' Time-tracking tab caption, a plain auto-implemented String.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - Programm - Einstellung Zeiterfassung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_TimeTracking As String

    ''' <summary>
    ''' KanBan settings tab caption. Like every Workflow_User entry, it is auto-implemented and has
    ''' no Nothing guard.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - Programm - Einstellung KanBan' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_KanBan As String

End Class
