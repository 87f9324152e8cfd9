' Holds one part of the partial LanguageOptions class: localizable captions, form descriptions and
' message templates for the shop workflow settings, FIBU accounts, agents, the FIBU account
' classification and the main distributor sales plan. Each member is an Overridable property with
' System.ComponentModel attributes. Description supplies the German help text a property editor
' shows for the entry, and Category sets the group it is listed under.
' DesignerSerializationVisibility.Content makes the designer serializer write out the property's
' contents instead of the object reference. All properties but one are auto-implemented and store
' whatever is assigned. The account classification button caption is the exception: it ignores
' Nothing. No property reads another, so the order of assignment does not matter.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Form description for the Ladenzeile category matching. It is declared as String, unlike the
    ''' Text-typed labels that follow. It is the only member in the LadenzeileCategory group,
    ''' because Category names must match exactly to be listed together.
    ''' </summary>
    <Description("Hier geben Sie die Beschreibung eines Forms für 'Ladenzeile-Kategorie - Abgleich' ein."),
    Category("LadenzeileCategory"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property frm_LadenzeileCategory_Interface As String

    '*********************************************************************************************************
    '*******************************Workflow-Program - Shop*******************************
    '*********************************************************************************************************
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Ladenzeile' ein."),
    Category("Workflow_Program_Shop"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Ladenzeile As Text

    ''' <summary>
    ''' Label for the automatic transfer option of the Ladenzeile shop link. The shared
    ''' Workflow_Program_Shop category keeps the Ladenzeile and Facebook entries of this section in
    ''' one group.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Ladenzeile - Automatische Übertragung' ein."),
    Category("Workflow_Program_Shop"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Ladenzeile_Automatic As Text

    ''' <summary>
    ''' Label for the URL used for the Ladenzeile transfer.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Ladenzeile - URL der Übergabe' ein."),
    Category("Workflow_Program_Shop"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Ladenzeile_URL As Text

    ''' <summary>
    ''' Label heading the Facebook part of the shop workflow settings. It is kept separate from the
    ''' Facebook URL entries further down, which belong to the Workflow_Program category instead.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Facebook' ein."),
    Category("Workflow_Program_Shop"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Facebook As Text

    ''' <summary>
    ''' Label for the Facebook link URL. The txt_ property that follows describes the matching text
    ''' field and uses the same Text type.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Facebook - URL für Facebook-LINK' ein."),
    Category("Workflow_Program_Shop"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_Facebook_URL As Text

    ''' <summary>
    ''' Text field entries use the same Text type as labels, so code reading either kind handles
    ''' them the same way.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Facebook - URL für Facebook-LINK' ein."),
    Category("Workflow_Program_Shop"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_Facebook_URL As Text

    '*********************************************************************************************************
    '*******************************FIBU-Konten*******************************
    '*********************************************************************************************************
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'FIBU-Konten' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property btn_FASAccount As TextType

    ''' <summary>
    ''' Headline label of the FIBU account view. The button caption above it is TextType, while the
    ''' labels in this group are Text, so each property must be read through its own declared type.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Überschrift' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_FASAccount_Headline As Text

    ''' <summary>
    ''' Headline of the account list.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Überschrift der Auflistung' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_FASAccount_Headline_Register As Text

    ''' <summary>
    ''' Headline used for the search view of FIBU accounts.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Überschrift der Auflistung' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_FASAccount_Headline_Search As Text

    ''' <summary>
    ''' Headline used for the selection view of FIBU accounts.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Überschrift der Auflistung' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_FASAccount_Headline_Selection As Text

    ''' <summary>
    ''' Headline used for the import view of FIBU accounts.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Überschrift der Auflistung' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_FASAccount_Headline_Import As Text

    ''' <summary>
    ''' Label for the account matchcode field.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Matchcode' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_FASAccount_Matchcode As Text

    ''' <summary>
    ''' Label for the account description field.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Beschreibung' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_FASAccount_Description As Text

    ''' <summary>
    ''' Label for the flag that marks an account as active for cash sales.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Konto aktiv für Barverkauf' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_FASAccount_CashActive As Text

    ''' <summary>
    ''' Label for the cash sale description that goes with the cash sale flag.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Konto aktiv für Barverkauf' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_FASAccount_CashDescription As Text

    ''' <summary>
    ''' Text field entry for the matchcode. It follows the same label/text field pairing as the
    ''' entries above.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'FIBU-Konten - Matchcode' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_FASAccount_Matchcode As Text

    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'FIBU-Konten - Beschreibung' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_FASAccount_Description As Text

    ''' <summary>
    ''' Text field entry for the cash sale description.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'FIBU-Konten - Konto aktiv für Barverkauf' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_FASAccount_CashDescription As Text

    ''' <summary>
    ''' Caption for the account list view as a whole. The column headers that follow are declared as
    ''' String rather than Text, so they are assigned and read as plain strings.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des List-View für 'FIBU-Konten - Auflistung' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_FASAccount As Text

    ''' <summary>
    ''' Column header for the matchcode column.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU-Konten - Matchcode' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_FASAccount_Matchcode As String

    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU-Konten - Beschreibung' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_FASAccount_Description As String

    ''' <summary>
    ''' Column header for the column showing whether cash sale is active.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU-Konten - Barverkauf aktiv' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_FASAccount_CashActive As String

    ''' <summary>
    ''' Column header for the cash sale text column.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU-Konten - Barverkauf Text' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_FASAccount_CashText As String

    ''' <summary>
    ''' Confirmation message for deleting an account. The property stores the raw template only. The
    ''' Description tells editors to keep the #return# token, which marks a line break. The
    ''' Description text is joined with vbNewLine, which is valid in an attribute argument because
    ''' vbNewLine is a constant.
    ''' </summary>
    <Description("Hier geben Sie die Nachricht für 'FIBU-Konten - Löschen' ein." & vbNewLine &
    "Platzhalter #return# - für Umbruch"),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property msg_FASAccount_Delete As String

    ''' <summary>
    ''' Message for an account that has already been deleted. Besides #return#, the Description
    ''' lists #Zeit# for the deletion date and time and #Benutzer# for the deleting user.
    ''' Translations must keep these tokens exactly as written so they can be recognized.
    ''' </summary>
    <Description("Hier geben Sie die Nachricht für 'FIBU-Konten - Bereits Gelöscht' ein." & vbNewLine &
    "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property msg_FASAccount_Killed As String

    ''' <summary>
    ''' Message for an account that already exists. Like the other templates, it is stored as a
    ''' String with only the #return# token described.
    ''' </summary>
    <Description("Hier geben Sie die Nachricht für 'FIBU-Konten - Bereits Vorhanden' ein." & vbNewLine &
    "Platzhalter #return# - für Umbruch"),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property msg_FASAccount_DoubleRecord As String

    ''' <summary>
    ''' Form description for the FIBU account import and matching form. Like the Ladenzeile form
    ''' description, it is a String.
    ''' </summary>
    <Description("Hier geben Sie die Beschreibung eines Forms für 'FIBU-Konten - Import (Abgleich)' ein."),
    Category("FASAccount"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property frm_FASAccount_Interface As String

    '*********************************************************************************************************
    '*******************************Agent*******************************
    '*********************************************************************************************************
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter 2 - Matchcode' ein."),
    Category("Agent"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Agent2_Matchcode As Text

    ''' <summary>
    ''' Label for the matchcode of the third agent, paired with the label for the second agent
    ''' above.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter 3 - Matchcode' ein."),
    Category("Agent"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Agent3_Matchcode As Text

    ''' <summary>
    ''' Text field entry for the matchcode of the second agent.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter 2 - Matchcode' ein."),
    Category("Agent"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Agent2_Matchcode As Text

    ''' <summary>
    ''' Text field entry for the matchcode of the third agent.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter 3 - Matchcode' ein."),
    Category("Agent"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Agent3_Matchcode As Text

    ''' <summary>
    ''' Text for a deleted agent. It has no DesignerSerializationVisibility attribute, so the
    ''' designer uses its default visibility, which for a String writes the value itself.
    ''' </summary>
    <Description("Hier geben Sie einen Text für 'Vertreter - gelöscht' an."),
    Category("Agent")>
    Overridable Property des_Agent_Killed As String

    '*********************************************************************************************************
    '*******************************Workflow-Program*******************************
    '*********************************************************************************************************
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Internet/Shop - URL-Facebook' ein."),
    Category("Workflow_Program"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_DefaultInternetShopInlay_URLFacebook As Text

    ''' <summary>
    ''' Text field entry for the Facebook URL of the default internet shop inlay. Its category,
    ''' Workflow_Program, differs from Workflow_Program_Shop, so it is grouped apart from the
    ''' Facebook URL entries near the top.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Internet/Shop - URL-Facebook' ein."),
    Category("Workflow_Program"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property txt_Workflow_Program_DefaultInternetShopInlay_URLFacebook As Text

    ''' <summary>
    ''' This is the only property in this part of the class with an explicit Get and Set. The
    ''' attributes still apply the same way they do to the auto-implemented ones.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Workflow - Programm - FIBU-Konten Zuordnung' ein."),
    Category("Workflow_Program_FASAccountClassification"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property btn_Workflow_Program_FASAccountClassification As TextType
        Get
            ' Returns the stored field as it is, with no check or transformation on read.
            Return _btn_Workflow_Program_FASAccountClassification
        End Get
        Set(ByVal value As TextType)
            ' Assigning Nothing is ignored without an error, so the TextType already stored
            ' remains. For example, if a caller assigns Nothing after a caption was set, that
            ' caption is still returned. The auto-implemented siblings would take Nothing and lose
            ' their value. Code that needs to clear this caption cannot do so through this setter.
            If IsNothing(value) = False Then
                ' Reached only for a value that is not Nothing, which then replaces the stored
                ' caption.
                _btn_Workflow_Program_FASAccountClassification = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Headline label of the FIBU account classification page. This label and the ones below share
    ''' the Workflow_Program_FASAccountClassification category with the button above.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - FiBu-Konten Zuordnung - Überschrift' ein."),
    Category("Workflow_Program_FASAccountClassification"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_FASAccountClassification_Headline As Text

    ''' <summary>
    ''' Label for the account used for outgoing invoices.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - FiBu-Konten Zuordnung - Rechnungsausgang' ein."),
    Category("Workflow_Program_FASAccountClassification"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_FASAccountClassification_Invoice As Text

    ''' <summary>
    ''' Label for the account used for incoming payments.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - FiBu-Konten Zuordnung - Zahlungseingang' ein."),
    Category("Workflow_Program_FASAccountClassification"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_FASAccountClassification_IncomingPayments As Text

    ''' <summary>
    ''' Label for the account used for cash discounts.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - FiBu-Konten Zuordnung - Skonto' ein."),
    Category("Workflow_Program_FASAccountClassification"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_FASAccountClassification_CashDiscount As Text

    ''' <summary>
    ''' Label for the account used for invoice losses.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - FiBu-Konten Zuordnung - Rechnungsverlust' ein."),
    Category("Workflow_Program_FASAccountClassification"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_FASAccountClassification_Loss As Text

    ''' <summary>
    ''' Label for the extra information shown with the outgoing invoice account.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - FiBu-Konten Zuordnung - Rechnungsausgang - Info' ein."),
    Category("Workflow_Program_FASAccountClassification"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Workflow_Program_FASAccountClassification_InvoiceInfo As Text

    '*********************************************************************************************************
    '*******************************Haupt-Lieferant - Umsatzplan*******************************
    '*********************************************************************************************************
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Lieferant - Umsatzplan' ein."),
    Category("Main_Distributor_SalesPlan"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property btn_Main_Distributor_SalesPlan As TextType

    ''' <summary>
    ''' Caption for the button described as splitting the sales plan by percentage across all stored
    ''' customers. Only the caption lives here.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Lieferant - Umsatzplan - auf alle hinterlegten Kunden dem Umsatzplan prozentual aufteilen' ein."),
    Category("Main_Distributor_SalesPlan"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property btn_Main_Distributor_SalesPlan_SalesPlanToAllCustomer As TextType

    ''' <summary>
    ''' Caption for the button described as updating, by percentage, the customers that already have
    ''' a sales plan with the distributor. It is TextType like the other buttons in this group.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Lieferant - Umsatzplan - alle Kunden die einen Umsatzplan beim Lieferanten hinterlegt haben, prozentual aktualisieren' ein."),
    Category("Main_Distributor_SalesPlan"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property btn_Main_Distributor_SalesPlan_SalesPlanToCustomerWithSalesPlan As TextType

    ''' <summary>
    ''' Headline label of the sales plan view. It is the last member in this part of the class and
    ''' the only Text-typed entry in the Main_Distributor_SalesPlan group.
    ''' </summary>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferant - Umsatzplan - Überschrift' ein."),
    Category("Main_Distributor_SalesPlan"),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Main_Distributor_SalesPlan_Headline As Text

End Class 'LanguageOptions
