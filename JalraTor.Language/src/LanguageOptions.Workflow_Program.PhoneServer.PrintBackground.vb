Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "    Workflow_Program        "

#Region "    Print_LayoutBackground"

    ''' <summary>
    ''' These String properties are auto-implemented, so each one is Nothing until a language set
    ''' assigns it. Any code that shows a caption must handle Nothing. Overridable lets a derived
    ''' class replace an accessor, for example to supply a default caption.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Fakturation Lieferschein' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingDelivery_1Normal As String

    ''' <summary>
    ''' Each caption property ending in _1Normal has a matching _3ToolTipNormal property with the
    ''' same stem that holds its tooltip text. When a field is added or renamed, both members of the
    ''' pair must change together so the stems still match.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Fakturation Lieferschein' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingDelivery_3ToolTipNormal As String


    ''' <summary>
    ''' The Bill pair follows the same pattern as the Delivery pair above: one String holds the
    ''' caption and one holds its tooltip, both in the same Category, and both read Nothing until a
    ''' language set assigns them.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Fakturation Rechnung' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingBill_1Normal As String

    ''' <summary>
    ''' This is the tooltip partner of the Bill caption. A PropertyGrid sorts entries alphabetically
    ''' within each category, so the _1 suffix lists each caption directly above its _3 tooltip,
    ''' because '1' sorts before '3'.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Fakturation Rechnung' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingBill_3ToolTipNormal As String


    ''' <summary>
    ''' Alphabetical sorting also reorders the document types. The grid shows Bill, Credit,
    ''' Delivery, FollowingPage in that order, not the order in which they are declared here, so a
    ''' missing entry has to be searched for by name.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Fakturation Gutschrift' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingCredit_1Normal As String

    ''' <summary>
    ''' This is the tooltip for the Credit caption. The Description attribute is metadata that a
    ''' PropertyGrid shows in its help pane when the property is selected. Editing that text does
    ''' not change the stored caption or tooltip value.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Fakturation Gutschrift' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingCredit_3ToolTipNormal As String


    ''' <summary>
    ''' This caption labels the background image for the pages after the first page of a billing
    ''' document, which the Description calls 'Folgeseiten'.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Fakturation Folgeseiten' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingFollowingPage_1Normal As String

    ''' <summary>
    ''' This is the tooltip partner for FollowingPage. Its stem must match the caption's exactly so
    ''' the two stay adjacent in the sorted grid and can still be paired by name.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Fakturation Folgeseiten' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingFollowingPage_3ToolTipNormal As String


    ''' <summary>
    ''' The Report captions cover list printouts rather than billing documents. This general entry
    ''' is followed by three numbered layout variants that use the same caption and tooltip scheme.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Listen' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageReport_1Normal As String

    ''' <summary>
    ''' This is the tooltip for the general Report caption. It has no initializer, like every String
    ''' in this class part, so it stays Nothing until assigned.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Listen' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageReport_3ToolTipNormal As String


    ''' <summary>
    ''' Layout1 to Layout3 differ only in the digit in their names and the 'Variante' number in
    ''' their Descriptions. Adding a fourth variant means adding both a _1Normal and a
    ''' _3ToolTipNormal property.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Listen Variante 1' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageReportLayout1_1Normal As String

    ''' <summary>
    ''' This is the tooltip for list variant 1, paired with the caption above through the shared
    ''' stem ending in Layout1.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Listen Variante 1' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageReportLayout1_3ToolTipNormal As String


    ''' <summary>
    ''' This is the caption for list variant 2. The variant digit comes before the _1Normal suffix,
    ''' so when editing, keep the layout number separate from the caption/tooltip ordinal.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Listen Variante 2' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageReportLayout2_1Normal As String

    ''' <summary>
    ''' This is the tooltip for list variant 2. It follows the same Nothing-until-assigned rule as
    ''' the other String captions.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Listen Variante 2' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageReportLayout2_3ToolTipNormal As String


    ''' <summary>
    ''' This is the caption for list variant 3, the last numbered layout in this group.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Listen Variante 3' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageReportLayout3_1Normal As String

    ''' <summary>
    ''' This tooltip for list variant 3 closes the print-background region. The Telefonie region
    ''' that follows changes from plain String captions to a Text object that is serialized by
    ''' content.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Listen Variante 3' ein.")>
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageReportLayout3_3ToolTipNormal As String


#End Region


#Region "    Telefonie  "
    ''' <summary>
    ''' Text is a reference type, so this property is Nothing until it is set.
    ''' DesignerSerializationVisibility.Content makes the designer serializer write the members of
    ''' the Text object instead of assigning a new instance. When that code is reloaded it sets
    ''' members on the existing object, so the property must already hold an instance at that point.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Label-Feldes für 'Workflow - Programm - Telefonie - Art der Telefonie' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Telephony_TelephonyType As Text

#End Region

#Region "    Voreinstellung PhoneServer "

    ''' <summary>
    ''' These properties are plain String and carry no serialization attribute, unlike the Text
    ''' properties, so the designer writes them by value. Moving one of them to Text would change
    ''' how it is serialized.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Voreinstellung Phone-Server Intern-Prefix' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerInternPrefix_1Normal As String

    ''' <summary>
    ''' This is the tooltip for the internal-prefix caption. No property in this class part declares
    ''' an Implements clause, so in Visual Basic none of them fulfils a member of iLanguage_KanBan;
    ''' they are ordinary public members of LanguageOptions.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Phone-Server Intern-Prefix' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerInternPrefix_3ToolTipNormal As String


    ''' <summary>
    ''' This is the caption for the external dialling prefix, the counterpart of the internal prefix
    ''' above.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Phone-Server Extern Prefix' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerExternPrefix_1Normal As String

    ''' <summary>
    ''' This is the tooltip for the external-prefix caption, matched to it by the shared
    ''' ExternPrefix stem.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Phone-Server Extern Prefix' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerExternPrefix_3ToolTipNormal As String


    ''' <summary>
    ''' This is the caption for the country dialling prefix field, which the Description calls
    ''' 'Landvorwahl'.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Phone-Server Landvorwahl' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerCountryPrefix_1Normal As String

    ''' <summary>
    ''' This is the tooltip for the country-prefix caption. The field is matched by its property
    ''' name, CountryPrefix, and not by the wording of its Description attribute.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Phone-Server Extern Prefix' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerCountryPrefix_3ToolTipNormal As String


    ''' <summary>
    ''' This is the caption for the field that supplies the replacement for the country prefix. It
    ''' is a separate property from the CountryPrefix caption, so each can be translated on its own.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Phone-Server Landvorwahl ersetzen mit' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerCountryPrefixReplace_1Normal As String

    ''' <summary>
    ''' This is the tooltip for the country-prefix replacement caption, paired through the
    ''' CountryPrefixReplace stem.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Phone-Server Extern Prefix' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerCountryPrefixReplace_3ToolTipNormal As String

    ''' <summary>
    ''' The labelled field holds a count of entries in the waiting queue, but this property is only
    ''' a String caption. It has no limit or range check of its own.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Phone-Server maximale Anzahl der Benutzer innerhalb der Warteschlange' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerMaxCallsInWaitingQueue_1Normal As String

    ''' <summary>
    ''' This is the tooltip for the waiting-queue limit caption. Like the caption, it stays Nothing
    ''' until a language set fills it.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Phone-Server maximale Anzahl der Benutzer innerhalb der Warteschlange' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerMaxCallsInWaitingQueue_3ToolTipNormal As String


    ''' <summary>
    ''' This is the caption for the call-transfer mode setting, which the Description calls
    ''' 'Calltransfer-Art'.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Voreinstellung Phone-Server Calltransfer-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerCallTransferCharacter_1Normal As String

    ''' <summary>
    ''' This is the tooltip for the call-transfer caption and the last String pair in this class
    ''' part. Every property after this region is a Text object that uses Content serialization.
    ''' </summary>
    <ComponentModel.Category("Workflow_Program"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Phone-Server Calltransfer-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramPhoneServerCallTransferCharacter_3ToolTipNormal As String

#End Region

    ''' <summary>
    ''' From here on the Category is "Workflow" rather than "Workflow_Program", so these entries
    ''' appear under a separate group in a PropertyGrid. Category names must match exactly,
    ''' including case and underscores, for entries to share a group.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Externe ExternalSuite.example File-Domain' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Default_General_OPFileDomain As Text


    ''' <summary>
    ''' The VoIP captions come in Server and Port pairs for Extern, Intern, STUN and Config. Each
    ''' half of a pair is its own Text object, so translating one caption leaves the other
    ''' unchanged.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Prefix Extern' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_PrefixExtern As Text

    ''' <summary>
    ''' In an alphabetically sorted grid, all the Port entries come before PrefixExtern and all the
    ''' Server entries come after it. Each Server/Port pair therefore appears apart in the grid, not
    ''' side by side as it is declared here.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Serveradresse Extern' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_ServerExtern As Text
    ''' <summary>
    ''' This labels the port that goes with the external server address above. It is a separate Text
    ''' instance, so it needs its own object before any designer-generated code sets its members.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Serverport Extern' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_PortExtern As Text

    ''' <summary>
    ''' This labels the internal server address. It follows the same Text and Content-serialization
    ''' rules as its external counterpart.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Serveradresse Intern' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_ServerIntern As Text
    ''' <summary>
    ''' This labels the internal server port, the second half of the Intern pair.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Serverport Intern' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_PortIntern As Text

    ''' <summary>
    ''' This labels the STUN server address. Only the caption is held here; the address value itself
    ''' is not stored in this property.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Serveradresse STUN' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_ServerSTUN As Text
    ''' <summary>
    ''' This labels the STUN server port, the second half of the STUN pair.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Serverport STUN' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_PortSTUN As Text

    ''' <summary>
    ''' This labels the configuration server address, the first half of the last Server/Port pair.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Serveradresse Config' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_ServerConfig As Text
    ''' <summary>
    ''' This labels the configuration server port and completes the four Server/Port pairs.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Serverport Config' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_PortConfig As Text


    ''' <summary>
    ''' The Headline property captions the whole group. The Start and End properties label the two
    ''' bounds of the external audio port range.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Port - Audio-Extern - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_PortAudioExtern_Headline As Text

    ''' <summary>
    ''' This labels the lower bound of the external audio port range. It holds caption text only, so
    ''' nothing here enforces that Start is at or below End.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Port - Audio-Extern - Start' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_PortAudioExternStart As Text
    ''' <summary>
    ''' This labels the upper bound of the audio port range. In a sorted grid, End is listed before
    ''' Start, because 'E' sorts before 'S'.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Port - Audio-Extern - Ende' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_PortAudioExternEnd As Text

    ''' <summary>
    ''' Headline titles the error-announcement group. NotReachable and NotAvailable each caption one
    ''' announcement.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Fehler-Ansage - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_ErrorInformation_Headline As Text

    ''' <summary>
    ''' This captions the announcement for a number that cannot be reached. It sits under the
    ''' error-announcement Headline above.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Fehler-Ansage - Telefonnummer nicht erreichbar' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_ErrorInformation_NotReachable As Text
    ''' <summary>
    ''' This captions the announcement for a number that is not assigned. In a sorted grid,
    ''' NotAvailable is listed before NotReachable, which is the reverse of the order declared here.
    ''' </summary>
    <ComponentModel.Category("Workflow"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Fehler-Ansage - Telefonnummer nicht vergeben' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_ErrorInformation_NotAvailable As Text

#End Region

End Class
