' Declares, on the LanguageOptions class, the localizable captions and messages for the customer
' special-commission view, the Google shop category view and the Google shop workflow settings.
' Each entry is an overridable property with Category and Description attributes. A PropertyGrid
' groups entries by category and shows the German description as editing help for whoever supplies
' the text. The auto-implemented entries hold Text, TextType or String values, and every one of
' them is marked DesignerSerializationVisibility.Content. The five workflow tab-page captions
' instead read and write named backing fields. No member here computes anything; values are only
' stored for other code to read.
Partial Public Class LanguageOptions
  Implements iLanguage_KanBan


#Region "Tab MainView"

#Region "DataView_MainData"

#Region "DataView_Customer_SpecialMainTypeArticleProvision"

  ''' <summary>
  ''' Auto-implemented with no initializer, so the value is Nothing until assigned. Content
  ''' visibility makes the designer serializer write the members of the Text object rather than a
  ''' new object reference.
  ''' </summary>
  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - " & 
                                        "Sonderprovision Vertreter - Staffel-Provision Vertreter 1' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_Agent1_MainScaleProvision() As Text

  ''' <summary>
  ''' Overridable lets a derived class replace the getter, for example to return a fixed
  ''' translation, without changing callers that read through a LanguageOptions reference.
  ''' </summary>
  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - " & 
                                        "Sonderprovision Vertreter - Staffel-Provision Vertreter 2' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Main_Customer_SpecialMainTypeArticleProvision_Agent2_MainScaleProvision() As Text

  ''' <summary>
  ''' The txt_ prefix marks a text-box caption rather than a label. Both kinds share the Text type,
  ''' so the name is the only thing that tells them apart.
  ''' </summary>
  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - " & 
                                        "Sonderprovision Agentur - Artikel-Type' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleProvision_Agency_MainType() As Text

  ''' <summary>
  ''' The Description literal is split with &amp; across two lines. Attribute arguments must be
  ''' compile-time constants, and concatenating string literals stays constant, so the split costs
  ''' nothing at run time.
  ''' </summary>
  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - " & 
                                        "Sonderprovision Agentur - Provisioninformation' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleProvision_Agency_Info() As Text

  ''' <summary>
  ''' The Category string must match its siblings character for character, because a PropertyGrid
  ''' groups by exact text; a different spelling would create a separate group.
  ''' </summary>
  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - " & 
                                        "Sonderprovision Agentur - Beleg-Merkmal' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleProvision_Agency_DocumentNote() As Text

  ''' <summary>
  ''' Agency and agent entries share one category. With the grid's default sorting they therefore
  ''' appear together, ordered by property name rather than by declaration order.
  ''' </summary>
  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - " & 
                                        "Sonderprovision Agentur - Provision Agentur' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleProvision_Agency_Provision() As Text

  ''' <summary>
  ''' Agent1 and Agent2 each get a label caption (scale commission) and a text-box caption
  ''' (commission), so this region has four agent entries in all.
  ''' </summary>
  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - " & 
                                        "Sonderprovision Vertreter - Provision Vertreter 1' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleProvision_Agent1_Provision() As Text

  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - " & 
                                        "Sonderprovision Vertreter - Provision Vertreter 2' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Main_Customer_SpecialMainTypeArticleProvision_Agent2_Provision() As Text

  ''' <summary>
  ''' The lsv_clm_ entries are typed String rather than Text, so each holds only the column header
  ''' text itself.
  ''' </summary>
  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - " & 
                                        "Kunde - Sonderprovision Agentur - Artikel-Type' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Main_Customer_SpecialMainTypeArticleProvision_Agency_MainType() As String

  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - " & 
                                        "Kunde - Sonderprovision Agentur - Beleg-Merkmal' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Main_Customer_SpecialMainTypeArticleProvision_Agency_DocumentNote() As String

  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - " & 
                                        "Kunde - Sonderprovision Agentur - Information der Sonderprovision Agentur' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Main_Customer_SpecialMainTypeArticleProvision_Agency_ProvisionInfo() As String

  ''' <summary>
  ''' The description evaluates to two lines: the German prompt, then vbNewLine (carriage return
  ''' plus line feed), then the note that #return# marks a line break. vbNewLine is a constant,
  ''' which is why it can appear inside an attribute argument where Environment.NewLine would not
  ''' compile.
  ''' </summary>
  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Sonderprovision " & 
                                        "Agentur - Löschen' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch"),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Customer_SpecialMainTypeArticleProvision_Agency_Delete() As String

#End Region

#Region "cmnu_Customer_SpecialMainTypeArticleProvision"

  ''' <summary>
  ''' This is the prompt for copying the selected records to every customer with the same debtor
  ''' number. The description declares #return# as its line-break placeholder, so a translation
  ''' should keep that token as written.
  ''' </summary>
  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Sonderprovision - " & 
                                        "alle markierten Datensätze auf alle Kunden mit gleicher Debitor-Nummer übertragen' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch"),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Customer_SpecialMainTypeArticleProvision_SetBySameDebitor() As String

  ''' <summary>
  ''' This is the confirmation that follows the SetBySameDebitor prompt. The two are separate
  ''' properties, so translating one leaves the other unchanged.
  ''' </summary>
  <System.ComponentModel.Category("Main_Customer_SpecialMainTypeArticleProvision"),
      System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Sonderprovision - " & 
                                        "Es wurden alle markierten Datensätze auf alle Kunden mit gleicher Debitor-Nummer übertragen' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch"),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Main_Customer_SpecialMainTypeArticleProvision_SetBySameDebitorOk() As String

  ''' <summary>
  ''' The cmnu_ prefix and Text type mark a context-menu caption, distinct from the two String
  ''' messages above that belong to the same copy action.
  ''' </summary>
  <System.ComponentModel.Category("Charting"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Kontextmenüs 'Haupt - Kunde - " & 
                                        "Sonderprovision - alle markierten Datensätze auf alle Kunden mit gleicher Debitor-Nummer übertragen' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property cmnu_Main_Customer_SpecialMainTypeArticleProvision_SetBySameDebitor() As Text


#End Region

#Region "DataView_GoogleShopCategory"

  ''' <summary>
  ''' This is the only TextType property here; every other caption uses Text or String, so code
  ''' assigning it needs a TextType instance.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche " & 
                                        "'Google Shop-Kategorie' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_GoogleShopCategory() As TextType

  ''' <summary>
  ''' Headline, Headline_Register, Headline_Search and Headline_Selection are four separate storage
  ''' slots, so setting one does not change the others.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google " & 
                                        "Shop-Kategorie - Überschrift' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_GoogleShopCategory_Headline() As Text

  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google " & 
                                        "Shop-Kategorie - Überschrift der Auflistung' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_GoogleShopCategory_Headline_Register() As Text

  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google " & 
                                        "Shop-Kategorie - Überschrift der Auflistung' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_GoogleShopCategory_Headline_Search() As Text

  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google " & 
                                        "Shop-Kategorie - Überschrift der Auflistung' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_GoogleShopCategory_Headline_Selection() As Text

  ''' <summary>
  ''' lbl_GoogleShopCategory_Name and txt_GoogleShopCategory_Name are separate Text properties: one
  ''' captions the label, the other the text field.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google " & 
                                        "Shop-Kategorie - Name' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_GoogleShopCategory_Name() As Text

  ''' <summary>
  ''' Despite the name, the description defines State as the country (Land) of the category, not a
  ''' status value.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google " & 
                                        "Shop-Kategorie - Land' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_GoogleShopCategory_State() As Text

  ''' <summary>
  ''' The Interface entries, together with the Interface_Import column and
  ''' frm_GoogleShopCategory_Interface further down, belong to the matching (Abgleich) function.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google " & 
                                        "Shop-Kategorie - Interface - Überschrift' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_GoogleShopCategory_Interface_Headline() As Text

  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Google " & 
                                        "Shop-Kategorie - Interface - Info' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_GoogleShopCategory_Interface_ReplicationInfo() As Text

  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Google " & 
                                        "Shop-Kategorie - Kategorie-Name' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_GoogleShopCategory_Name() As Text

  ''' <summary>
  ''' This is the text-field counterpart to lbl_GoogleShopCategory_State, again referring to the
  ''' category's country.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Google " & 
                                        "Shop-Kategorie - Land der Google-Shop Kategorie' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_GoogleShopCategory_State() As Text

  ''' <summary>
  ''' The list view itself is captioned with a Text object, whereas its column headers below are
  ''' plain String.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Google " & 
                                        "Shop-Kategorie - Auflistung' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_GoogleShopCategory() As Text

  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Google " & 
                                        "Shop-Kategorie - Name' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_GoogleShopCategory_Name() As String

  ''' <summary>
  ''' The name says Interface_Import while the description says only Interface; both refer to the
  ''' same column header string.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Google " & 
                                        "Shop-Kategorie - Interface' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_GoogleShopCategory_Interface_Import() As String

  ''' <summary>
  ''' #return# is the only placeholder this delete message declares.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Google Shop-Kategorie - Löschen' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch"),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_GoogleShopCategory_Delete() As String

  ''' <summary>
  ''' The description is built from five literals and one vbNewLine. The first line names the
  ''' message. The second lists #return# for a line break, #Zeit# for deletion date and time, and
  ''' #Benutzer# for the deleting user. A translation should keep all three tokens as written, since
  ''' the description declares them as placeholders.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Google Shop-Kategorie - Bereits " & 
                                        "Gelöscht' ein." & vbNewLine & 
                                        "Platzhalter #return# - für Umbruch, " & 
                                        "#Zeit# - für Löschdatum und Zeit, " & 
                                        "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_GoogleShopCategory_Killed() As String

  ''' <summary>
  ''' This is the already-exists message. It declares only #return#, so no record details are named
  ''' as placeholders.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Google Shop-Kategorie - Bereits " & 
                                        "Vorhanden' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch"),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_GoogleShopCategory_DoubleRecord() As String

  ''' <summary>
  ''' This text covers the matching case where no country can be identified; #return# is its only
  ''' declared placeholder.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Google Shop-Kategorie - Kein " & 
                                        "Land zu identifizieren' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch"),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_GoogleShopCategory_Interface_StateError() As String

  ''' <summary>
  ''' The frm_ entry is a String describing a form, not a Text caption object like the labels above.
  ''' </summary>
  <System.ComponentModel.Category("GoogleShopCategory"),
      System.ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'Google " & 
                                        "Shop-Kategorie - Abgleich' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property frm_GoogleShopCategory_Interface() As String

#End Region

#End Region

#Region "Tab WorkFlowView"

#Region "DataView_WorkflowProgramShopMore"

  ''' <summary>
  ''' Unlike the properties above, this one has no DesignerSerializationVisibility attribute. The
  ''' default, Visible, therefore applies, and the designer writes the string value itself.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_ShopMore"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Workflow Shop 1 - weitere Einstellung' an.")>
  Public Overridable Property TabPage_WorkflowProgramShopMore1_1Normal As String
    Get
      ' The getter returns the named field directly with no fallback, so it yields whatever the
      ' field holds, including Nothing if it was never set.
      Return TabPage_WorkflowProgramShopMore1_1Normal_Private
    End Get
    Set(value As String)
      ' The setter stores the value unchanged: no trimming, validation or change notification, and
      ' Nothing is accepted.
      TabPage_WorkflowProgramShopMore1_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Shops 2 to 5 repeat the Shop 1 pattern, each with its own field, so the five tab captions are
  ''' independent of one another.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_ShopMore"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Workflow Shop 2 - weitere Einstellung' an.")>
  Public Overridable Property TabPage_WorkflowProgramShopMore2_1Normal As String
    Get
      ' Because the field is named, other members can read or write it without going through this
      ' overridable property, which bypasses any override a derived class provides.
      Return TabPage_WorkflowProgramShopMore2_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowProgramShopMore2_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' The digit after ShopMore matches the shop number in the description, here 3; the _1Normal
  ''' suffix is shared by all five.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_ShopMore"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Workflow Shop 3 - weitere Einstellung' an.")>
  Public Overridable Property TabPage_WorkflowProgramShopMore3_1Normal As String
    Get
      Return TabPage_WorkflowProgramShopMore3_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowProgramShopMore3_1Normal_Private = value
    End Set
  End Property
  <System.ComponentModel.Category("Workflow_Program_ShopMore"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Workflow Shop 4 - weitere Einstellung' an.")>
  Public Overridable Property TabPage_WorkflowProgramShopMore4_1Normal As String
    Get
      Return TabPage_WorkflowProgramShopMore4_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowProgramShopMore4_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Shop 5 is the last of the series. A sixth shop tab would need its own property and field
  ''' following the same pattern.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_ShopMore"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Workflow Shop 5 - weitere Einstellung' an.")>
  Public Overridable Property TabPage_WorkflowProgramShopMore5_1Normal As String
    Get
      Return TabPage_WorkflowProgramShopMore5_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowProgramShopMore5_1Normal_Private = value
    End Set
  End Property

#End Region

#Region "DataView_WorkflowProgramShop"

  ''' <summary>
  ''' These are auto-implemented Text properties with Content visibility again, the same pattern as
  ''' the earlier regions.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - " & 
                                        "Shop - Google' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopGoogle() As Text

  ''' <summary>
  ''' Only the caption of the e-mail field is stored here, not an address.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - " & 
                                        "Shop - Google - E-Mail Adresse' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopGoogle_EMail() As Text

  ''' <summary>
  ''' This holds the label caption for the password field, not a password; its type is Text like the
  ''' other labels.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - " & 
                                        "Shop - Google - Passwort' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopGoogle_Password() As Text

  ''' <summary>
  ''' This is the last entry of the Workflow_Program_Shop category. The nested #Region blocks close
  ''' after it and contain no further code.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program_Shop"),
      System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - " & 
                                        "Shop - Google - Shop-Name' ein."),
      System.ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Workflow_Program_ShopGoogle_ShopName() As Text

#End Region

#End Region

#End Region

End Class
