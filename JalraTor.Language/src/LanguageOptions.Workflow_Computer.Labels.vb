Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Workflow_Computer"

    ''' <summary>
    ''' Text-typed properties carry DesignerSerializationVisibility.Content, so designer
    ''' serialization writes the members inside the Text value instead of the property value itself.
    ''' Keep this attribute when copying such a property, or its nested texts are left out of the
    ''' serialized form.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Computer - Vertreteranzeige' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_AgentView_Headline() As Text
        Get
            ' The stored field is returned as it is, with no fallback text, so whatever was last
            ' assigned (including Nothing) reaches the caller.
            Return _lbl_Workflow_Computer_Billing_AgentView_Headline
        End Get
        Set(value As Text)
            ' Any value is accepted without validation and no change notification is raised. A
            ' control showing this text only picks up the new value when it reads the property
            ' again.
            _lbl_Workflow_Computer_Billing_AgentView_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This user-view headline sits beside the agent-view headline above. Both are Text values with
    ''' content serialization, so they are edited and serialized the same way.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Computer - Benutzeranzeige' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_UserView_Headline() As Text
        Get
            ' There is no lazy creation in this getter. If the field was never assigned, the
            ' caller gets Nothing and has to check for it before reading any member texts of the
            ' headline.
            Return _lbl_Workflow_Computer_Billing_UserView_Headline
        End Get
        Set(value As Text)
            ' Within this file, this setter is the only code that writes the user-view headline
            ' field. A new value replaces the stored one entirely, and nothing is merged from the
            ' previous value.
            _lbl_Workflow_Computer_Billing_UserView_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' From here the texts come in pairs of plain String properties. _1Normal holds a label's
    ''' caption and _3ToolTipNormal holds that same label's tooltip. Renaming one half of a pair
    ''' without the other breaks the naming that ties them together.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Computer-Name' ein.")>
    Public Overridable Property Label_ComputerName_1Normal() As String
        Get
            ' Strings are immutable in .NET. A caller holding the returned caption cannot change
            ' the stored text through it; only the setter below can.
            Return Label_ComputerName_1Normal_Private
        End Get
        Set(value As String)
            ' Nothing and empty strings are stored unchanged. Nothing here replaces an empty
            ' caption with a default.
            Label_ComputerName_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip half of the ComputerName pair. When a PropertyGrid sorts alphabetically
    ''' within a category, the digit keeps the pair in order: "Label_ComputerName_1Normal" comes
    ''' before "Label_ComputerName_3ToolTipNormal" because '1' sorts before '3'.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Computer-Name' ein.")>
    Public Overridable Property Label_ComputerName_3ToolTipNormal() As String
        Get
            ' No DesignerSerializationVisibility attribute is set on this String property, so the
            ' default Visible applies. Designer serialization writes the string value itself,
            ' unlike the Text properties, whose inner members are written instead.
            Return Label_ComputerName_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The value is stored exactly as given, with no trimming or case change. A tooltip of
            ' " Name " keeps both spaces when it is read back.
            Label_ComputerName_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the temporary-path label. CategoryAttribute has to carry exactly
    ''' "Workflow_Computer" for the property to appear under the same grid heading as the rest of
    ''' this region. A different spelling, such as "Workflow-Computer", would open a separate
    ''' category.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Temporärer Pfad' ein.")>
    Public Overridable Property Label_WorkflowComputerTempPath_1Normal() As String
        Get
            ' The getter returns the stored caption with no lookup into any other language data.
            ' The result depends only on the last assignment to this one field.
            Return Label_WorkflowComputerTempPath_1Normal_Private
        End Get
        Set(value As String)
            ' The property is Overridable, so a derived language class can supply its own caption.
            ' A caller typed as LanguageOptions still reaches the override through virtual
            ' dispatch. An override that ignores this field would bypass it completely.
            Label_WorkflowComputerTempPath_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The DescriptionAttribute text is what a PropertyGrid shows in its description pane when this
    ''' property is selected. It is not the tooltip a user sees; that text comes only from the
    ''' backing field read below.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Temporärer Pfad' ein.")>
    Public Overridable Property Label_WorkflowComputerTempPath_3ToolTipNormal() As String
        Get
            ' The getter and setter share this one field, and no other code in the file reads it.
            ' The tooltip and its caption can therefore hold unrelated texts without anything here
            ' noticing.
            Return Label_WorkflowComputerTempPath_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputerTempPath_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is a Text-typed label rather than a caption/tooltip pair, so it has one property only
    ''' and no separate tooltip string.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Computer-Workflow - Mail-Ordner 'Gesendete Elemente'' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_MailFolderPosted() As Text
        Get
            ' The mail-folder label returns its Text object as stored. Nothing here builds a
            ' default from the German description, which only reaches the property grid.
            Return _lbl_Workflow_Computer_MailFolderPosted
        End Get
        Set(value As Text)
            ' Whatever is assigned replaces the whole stored value. No member texts are combined
            ' with those of the previous value.
            _lbl_Workflow_Computer_MailFolderPosted = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the server-TAPI label. None of the properties in this region has an
    ''' Implements clause. On its own, this property is therefore not bound to a member of
    ''' iLanguage_KanBan, and any such binding would need its own declaration.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
   System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Workflow-Computer Server-Tapi' ein.")>
    Public Overridable Property Label_WorkflowComputerServerTapi_1Normal() As String
        Get
            ' The getter reads the backing field directly. The store follows the naming rule of
            ' the String pairs: the property name with _Private appended.
            Return Label_WorkflowComputerServerTapi_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputerServerTapi_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the server-TAPI label. Its description names the same label as the
    ''' caption's description, which is how an editor in the grid can match the two halves of the
    ''' pair.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Workflow-Computer Server-Tapi' ein.")>
    Public Overridable Property Label_WorkflowComputerServerTapi_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputerServerTapi_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputerServerTapi_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This info label and the VoIP labels below are single Text properties like the mail-folder
    ''' label, not caption/tooltip String pairs.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labelfeldes für 'Computer-Workflow - Server-Tapi Info' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_ServerTapiInfo() As Text
        Get
            ' This info text is held apart from the server-TAPI caption pair above. Assigning
            ' either one never touches the other's field.
            Return _lbl_Workflow_Computer_ServerTapiInfo
        End Get
        Set(value As Text)
            ' No event is raised and no changed flag is set when the value is stored. Nothing in
            ' this class records that the label was edited.
            _lbl_Workflow_Computer_ServerTapiInfo = value
        End Set
    End Property

    ''' <summary>
    ''' This is the VoIP account label. It carries the same three attributes as the other Text
    ''' properties: the category, a description shown in the grid, and Content serialization, which
    ''' writes the Text's members rather than the property value.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labelfeldes für 'Computer-Workflow - VoIP-Konto' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_VoIPAccount() As Text
        Get
            ' The stored Text object is returned without any copy made in this getter.
            Return _lbl_Workflow_Computer_VoIPAccount
        End Get
        Set(value As Text)
            _lbl_Workflow_Computer_VoIPAccount = value
        End Set
    End Property

    ''' <summary>
    ''' The VoIP account info label has its own property and field. Its description differs from the
    ''' account label's only by the word 'Info', so check the property name, not the description,
    ''' when connecting it to a control.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labelfeldes für 'Computer-Workflow - VoIP-Konto Info' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_VoIPAccountInfo() As Text
        Get
            ' The getter returns whatever was last assigned, including Nothing.
            Return _lbl_Workflow_Computer_VoIPAccountInfo
        End Get
        Set(value As Text)
            _lbl_Workflow_Computer_VoIPAccountInfo = value
        End Set
    End Property

    ''' <summary>
    ''' From here on the pairs cover the cash-register receipt settings. Only the caption and
    ''' tooltip texts live here, not the settings' values.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
 System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_1Normal() As String
        Get
            ' The getter returns the caption for the cash receipt type ('Beleg-Art Kasse') exactly
            ' as it was stored.
            Return Label_WorkflowComputer_Billing_Cash_1Normal_Private
        End Get
        Set(value As String)
            ' Nothing is accepted and read back as Nothing, not as an empty string. In VB, Nothing
            ' & "x" yields "x", but calling .Length on a Nothing caption throws. Callers must
            ' allow for either form.
            Label_WorkflowComputer_Billing_Cash_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the cash receipt-type label. Both halves of a pair are plain String
    ''' properties in the same category. Only the _3ToolTipNormal suffix marks this one as the
    ''' tooltip half.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the receipt-code label ('Beleg-Kürzel Fakturation'). Only the label
    ''' wording is held here, not the code a receipt would carry.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Kürzel Fakturation' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_Code_1Normal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_Code_1Normal_Private
        End Get
        Set(value As String)
            ' The value is stored without any check of length or characters, so an empty string is
            ' kept as it is.
            Label_WorkflowComputer_Billing_Cash_Code_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the receipt-code label. It has its own field, separate from the
    ''' caption's. Filling only the caption leaves this tooltip at whatever it last held, which can
    ''' be Nothing.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Kürzel Fakturation' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_Code_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_Code_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_Code_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The numbering texts come in two pairs, one for program start and one for the year change.
    ''' Each needs both its caption and its tooltip filled in for the screen to be complete.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Nummerierung bei Programmstart' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_NumberingStart_1Normal() As String
        Get
            ' This getter for the program-start numbering caption is not tied to any numbering
            ' logic. It only hands back the stored string.
            Return Label_WorkflowComputer_Billing_Cash_NumberingStart_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_NumberingStart_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The backing field is the property name with _Private appended, as for every String pair in
    ''' this region. Keeping that pattern when adding a pair keeps each property and its store easy
    ''' to find together.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Nummerierung bei Programmstart' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_NumberingStart_3ToolTipNormal() As String
        Get
            ' The tooltip text comes straight from its field. No formatting or placeholder
            ' replacement is applied on the way out.
            Return Label_WorkflowComputer_Billing_Cash_NumberingStart_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_NumberingStart_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for numbering at the year change ('Jahreswechsel'). The property name
    ''' uses FollowingYear instead of the German word, so search for that name when tracing where
    ''' the label is read.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Nummerierung bei Jahreswechsel' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_NumberingFollowingYear_1Normal() As String
        Get
            ' The getter is a plain field read. Two reads with no assignment in between return the
            ' same string.
            Return Label_WorkflowComputer_Billing_Cash_NumberingFollowingYear_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_NumberingFollowingYear_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the year-change numbering. Its getter and setter do not read or
    ''' write the caption's field, so the two halves can drift apart if only one is edited.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Nummerierung bei Jahreswechsel' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_NumberingFollowingYear_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_NumberingFollowingYear_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_NumberingFollowingYear_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The scanner prefix and the postfix pair below are separate properties. Editing one leaves
    ''' the other's texts untouched.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Barcode-Scanner Prefix' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_BarcodeScannerPrefix_1Normal() As String
        Get
            ' The getter returns the caption for the scanner-prefix setting. The prefix characters
            ' themselves are not stored in this class, only the label wording.
            Return Label_WorkflowComputer_Billing_Cash_BarcodeScannerPrefix_1Normal_Private
        End Get
        Set(value As String)
            ' The assignment stores the string as given; no escaping or length limit is applied.
            Label_WorkflowComputer_Billing_Cash_BarcodeScannerPrefix_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the barcode-scanner prefix label. The DescriptionAttribute text
    ''' affects only the property grid and never the tooltip returned by this property.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Barcode-Scanner Prefix")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_BarcodeScannerPrefix_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_BarcodeScannerPrefix_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_BarcodeScannerPrefix_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This is the caption for the scanner-postfix setting. It has the same shape as the prefix
    ''' pair: one caption, one tooltip, each with its own _Private field.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Barcode-Scanner Postfix' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_BarcodeScannerPostfix_1Normal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_BarcodeScannerPostfix_1Normal_Private
        End Get
        Set(value As String)
            ' Setting the postfix caption does not touch the prefix caption's field, even though
            ' the two names differ only in Prefix and Postfix.
            Label_WorkflowComputer_Billing_Cash_BarcodeScannerPostfix_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the scanner-postfix label. Getting the suffix wrong when wiring a
    ''' control would show the prefix text in its place, since both pairs exist side by side.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Barcode-Scanner Postfix")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_BarcodeScannerPostfix_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_BarcodeScannerPostfix_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_BarcodeScannerPostfix_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Per its description, this caption belongs to a time given in milliseconds. The number itself
    ''' is not held here, so changing the unit wording does not change how the value is read.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - die Animations-Zeit in Millisekunden' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_AnimationTime_1Normal() As String
        Get
            ' The caption is returned as stored. No number or unit is appended here, so any unit
            ' wording has to be part of the text itself.
            Return Label_WorkflowComputer_Billing_Cash_AnimationTime_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_AnimationTime_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the animation-time label. This pair is distinct from the prefix pair
    ''' that follows, even though the descriptions of all four properties mention milliseconds.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - die Animations-Zeit in Millisekunden")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_AnimationTime_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_AnimationTime_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_AnimationTime_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This pair is the prefix text shown with the animation time, separate from the caption pair
    ''' above it.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Animations-Zeit in Millisekunden - Prefix' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_AnimationTimePrefix_1Normal() As String
        Get
            ' The getter returns the animation-time prefix text. No separator or padding is added,
            ' so the string comes back exactly as it was set, trailing spaces included.
            Return Label_WorkflowComputer_Billing_Cash_AnimationTimePrefix_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_AnimationTimePrefix_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the animation-time prefix. It is stored in its own field, separate
    ''' from the caption's tooltip above.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Animations-Zeit in Millisekunden - Prefix")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_AnimationTimePrefix_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_AnimationTimePrefix_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_AnimationTimePrefix_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the time until the register locks ('Zeit bis zur Sperrung'). Like
    ''' the animation time, it has a separate prefix pair further down.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Zeit bis zur Sperrung' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_TimeToLock_1Normal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_TimeToLock_1Normal_Private
        End Get
        Set(value As String)
            ' The new caption overwrites the old one with no check. An empty string is stored as
            ' empty, not replaced with a default.
            Label_WorkflowComputer_Billing_Cash_TimeToLock_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the lock-time label. It is read and written only through its own
    ''' field.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Zeit bis zur Sperrung")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_TimeToLock_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_TimeToLock_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_TimeToLock_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The description of this prefix pair names minutes as the unit of the lock time. This class
    ''' does not convert or check any time value.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
 System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Zeit bis zur Sperrung in Minuten - Prefix' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_TimeToLockPrefix_1Normal() As String
        Get
            ' The getter returns the lock-time prefix caption unchanged.
            Return Label_WorkflowComputer_Billing_Cash_TimeToLockPrefix_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_TimeToLockPrefix_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the lock-time prefix. Its description does not follow the caption
    ''' descriptions' wording, so compare property names rather than descriptions when matching the
    ''' two halves.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Zeit bis zur Sperrung in Minuten - Prefix")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_TimeToLockPrefix_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_TimeToLockPrefix_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_TimeToLockPrefix_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This is the caption for the voucher-template label ('Gutscheinvorlage'). The class keeps
    ''' only the wording, not which template is chosen.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Gutscheinvorlage' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_BonusBoilerPlate_1Normal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_BonusBoilerPlate_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_BonusBoilerPlate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the voucher-template label. Like each tooltip here, it can be
    ''' Nothing if it was never assigned.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Gutscheinvorlage")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_BonusBoilerPlate_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_BonusBoilerPlate_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_BonusBoilerPlate_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Cash sale, external card payment and card payment each get their own caption/tooltip pair.
    ''' Each of these texts is edited on its own, and no property reads another.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Barverkauf möglich' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_AllowCash_1Normal() As String
        Get
            ' The getter returns the cash-sale caption ('Barverkauf möglich'). The wording is
            ' independent of whether cash sale is actually allowed; that value is not held in this
            ' class.
            Return Label_WorkflowComputer_Billing_Cash_AllowCash_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_AllowCash_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the cash-sale option. It follows the same caption/tooltip split as
    ''' the other payment options.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Barverkauf möglich")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_AllowCash_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_AllowCash_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_AllowCash_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This is the caption for external card payment ('Kartenzahlung-Extern möglich').
    ''' AllowEcExtern and AllowEc differ only by the Extern part, so check the full name when
    ''' binding one of them.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Kartenzahlung-Extern möglich' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_AllowEcExtern_1Normal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_AllowEcExtern_1Normal_Private
        End Get
        Set(value As String)
            ' The assignment does not affect the AllowEc pair below; each payment option writes
            ' only its own field.
            Label_WorkflowComputer_Billing_Cash_AllowEcExtern_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for external card payment. It pairs with the AllowEcExtern caption
    ''' through the shared name stem.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Kartenzahlung-Extern möglich")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_AllowEcExtern_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_AllowEcExtern_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_AllowEcExtern_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for card payment ('Kartenzahlung möglich'). It is the non-external
    ''' counterpart of the pair above.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Kartenzahlung möglich' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_AllowEc_1Normal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_AllowEc_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_AllowEc_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for card payment. Its field is separate from the external-payment
    ''' tooltip's field.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Kartenzahlung möglich")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_AllowEc_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_AllowEc_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_AllowEc_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This pair only labels the PIN entry option. No PIN value passes through this class.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Kartenzahlung EC-PIN' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_EcPIN_1Normal() As String
        Get
            ' The getter returns the caption text for the EC-PIN option as stored.
            Return Label_WorkflowComputer_Billing_Cash_EcPIN_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_EcPIN_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the EC-PIN label. Its value is plain display text, handled like any
    ''' other tooltip string here.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - EC-PIN")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_EcPIN_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_EcPIN_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_EcPIN_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' The display type and display connection each have their own pair, as do the cash drawer type
    ''' and connection below.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Display-Typ' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_DisplayType_1Normal() As String
        Get
            ' The getter returns the caption for the display-type setting. The device type itself
            ' is not stored in this class.
            Return Label_WorkflowComputer_Billing_Cash_DisplayType_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_DisplayType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the display-type label.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Display-Typ")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_DisplayType_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_DisplayType_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_DisplayType_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This is the caption for the display connection. 'Access' in the property name matches
    ''' 'Anschluss' (connection) in the description, and the cash-drawer pair further down uses the
    ''' same word for its connection.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Display-Anschluss' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_DisplayAccess_1Normal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_DisplayAccess_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_DisplayAccess_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the display-connection label. It is held apart from the display-type
    ''' tooltip above.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Display-Anschluss")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_DisplayAccess_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_DisplayAccess_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_DisplayAccess_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the cash-drawer type ('Kassenschublade-Typ'). Its layout mirrors the
    ''' display-type pair: a type caption followed by its tooltip.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Kassenschublade-Typ' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerType_1Normal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerType_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the cash-drawer type label.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Kassenschublade-Typ")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerType_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerType_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerType_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' This is the caption for the cash-drawer connection. It is the drawer's counterpart of
    ''' DisplayAccess and is kept in its own field.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse - Kassenschublade-Anschluss' ein.")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerAccess_1Normal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerAccess_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerAccess_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the cash-drawer connection label. It is the last of the
    ''' caption/tooltip String pairs in this region.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse - Kassenschublade-Anschluss")>
    Public Overridable Property Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerAccess_3ToolTipNormal() As String
        Get
            Return Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerAccess_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowComputer_Billing_Cash_CashRegisterDrawerAccess_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' From here the labels return to single Text properties with content serialization, covering
    ''' the ledger account, the opening cash balance and a numbered display field.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Computer-Workflow - Fibu-Konto der Kasse' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_Cash_FASAccount() As Text
        Get
            ' The getter returns the Text object for the ledger-account label ('Fibu-Konto der
            ' Kasse'). No account number is held here, only the label.
            Return _lbl_Workflow_Computer_Billing_Cash_FASAccount
        End Get
        Set(value As Text)
            ' The setter stores the new label object. No member of the old value is kept or
            ' compared.
            _lbl_Workflow_Computer_Billing_Cash_FASAccount = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the register's opening cash balance ('Anfangsbestand (Bargeld)'). The
    ''' amount itself is not part of this class; the property carries only its label text.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Computer-Workflow - Anfangsbestand (Bargeld) der Kasse' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_Cash_OpeningBalanceSum() As Text
        Get
            ' The getter returns the stored Text object as is, which can be Nothing if it was
            ' never set.
            Return _lbl_Workflow_Computer_Billing_Cash_OpeningBalanceSum
        End Get
        Set(value As Text)
            _lbl_Workflow_Computer_Billing_Cash_OpeningBalanceSum = value
        End Set
    End Property

    ''' <summary>
    ''' The number in this property name belongs to the name only. No indexing or count is derived
    ''' from it here.
    ''' </summary>
    <System.ComponentModel.CategoryAttribute("Workflow_Computer"),
    System.ComponentModel.DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Anzeigefeld 1' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Computer_Billing_Cash_DisplayField1() As Text
        Get
            ' The getter for the display-field label returns its backing field directly, with no
            ' fallback, like the other Text getters in this region.
            Return _lbl_Workflow_Computer_Billing_Cash_DisplayField1
        End Get
        Set(value As Text)
            ' This setter ends the region. Like each setter above it, it raises no notification,
            ' so a control showing this label only sees the new value when it reads the property
            ' again.
            _lbl_Workflow_Computer_Billing_Cash_DisplayField1 = value
        End Set
    End Property

#End Region

End Class
