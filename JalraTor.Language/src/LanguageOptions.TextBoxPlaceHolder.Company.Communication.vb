' Stores the editable text for placeholder text boxes. For most fields there are two strings: a
' help caption (the "_1Normal" suffix) and a hover tooltip (the "_3ToolTipNormal" suffix). The
' fields cover year boxes, go-to links, standard communication entries, company registration and
' tax data, and customer master data. Each property only reads and writes its own matching
' "_Private" field, so a read returns exactly what was last written, with no default, trimming or
' validation here. The Category and Description attributes from System.ComponentModel let a
' property editor list every property under "TextBoxPlaceHolder" with a German hint, and
' Overridable lets a derived class replace either accessor.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' When this property is selected, a property grid shows the Description text in its help pane.
    ''' It asks for the tooltip caption of the placeholder box for the current year. The Category
    ''' value groups it with every other property in this file.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Aktuelle Jahreszahl' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CurrentYear_3ToolTipNormal As String
        Get
            ' Returns the backing field unchanged. If nothing was ever assigned, the caller gets
            ' whatever the field was initialised with, so consumers should be ready for Nothing as
            ' well as an empty string.
            Return Text_TextBoxPlaceHolder_CurrentYear_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the incoming value as is. There is no null check, no trimming and no change
            ' event, so showing the new text on a control is left to whoever calls this setter.
            Text_TextBoxPlaceHolder_CurrentYear_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the box holding the first previous year. Here the two Descriptions in the
    ''' pair differ as the suffixes suggest: "Hilfe-Beschriftung" goes with "_1Normal" and "ToolTip
    ''' Beschriftung" goes with "_3ToolTipNormal".
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Jahreszahl 1. Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_PreviousYear1_1Normal As String
        Get
            ' Because the property is Overridable, a derived class can return a computed or
            ' fallback text instead of this field. A caller holding a LanguageOptions reference
            ' then gets the derived result, not the stored one.
            Return Text_TextBoxPlaceHolder_PreviousYear1_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_PreviousYear1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the first previous year box. It has its own backing field, so changing
    ''' the help caption above leaves this text untouched.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Jahreszahl 1. Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_PreviousYear1_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_PreviousYear1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Worked example: setting this to "Vorjahr" and then reading
            ' Text_TextBoxPlaceHolder_PreviousYear1_1Normal still returns that property's earlier
            ' value, because the two setters write to different fields.
            Text_TextBoxPlaceHolder_PreviousYear1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the box holding the second previous year. It follows the same pattern as
    ''' the first previous year, with a separate pair of fields.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Jahreszahl 2. Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_PreviousYear2_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_PreviousYear2_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_PreviousYear2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the second previous year box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Jahreszahl 2. Vorjahr' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_PreviousYear2_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_PreviousYear2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_PreviousYear2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the placeholder box of the "go to last contact" link.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Gehe zu - Letzter Kontakt' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LinkLastContact_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_LinkLastContact_1Normal_Private
        End Get
        Set(value As String)
            ' A derived class that overrides only the Get keeps this Set. Values written through
            ' it then land in the field even though they are no longer read back.
            Text_TextBoxPlaceHolder_LinkLastContact_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the "go to last contact" link box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Gehe zu - Letzter Kontakt' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LinkLastContact_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_LinkLastContact_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_LinkLastContact_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the "go to reminder" (Wiedervorlage) link box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Gehe zu - Wiedervorlage' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LinkReminder_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_LinkReminder_1Normal_Private
        End Get
        Set(value As String)
            ' Worked example: assigning "Wiedervorlage öffnen" here and reading this property back
            ' returns "Wiedervorlage öffnen". The tooltip sibling below still returns its own last
            ' value.
            Text_TextBoxPlaceHolder_LinkReminder_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the "go to reminder" link box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Gehe zu - Wiedervorlage' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_LinkReminder_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_LinkReminder_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_LinkReminder_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Five properties pairs for the standard communication entries start here: phone, mobile, fax,
    ''' e-mail and internet. Each pair keeps its help caption and its tooltip in separate fields.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Communication_Standard - Telefoneintrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Communication_StandardPhone_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Communication_StandardPhone_1Normal_Private
        End Get
        Set(value As String)
            ' Empty and Nothing are stored as given and stay distinct. A caller testing only for
            ' Nothing will treat an empty caption as set.
            Text_TextBoxPlaceHolder_Communication_StandardPhone_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the standard phone entry box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard - Telefoneintrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Communication_StandardPhone_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Communication_StandardPhone_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Communication_StandardPhone_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the standard mobile phone ("Handy") entry box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard - Handyeintrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Communication_StandardHandy_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Communication_StandardHandy_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Communication_StandardHandy_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the standard mobile phone entry box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard - Handyeintrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Communication_StandardHandy_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Communication_StandardHandy_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Communication_StandardHandy_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the standard fax entry box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard - Telefaxeintrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Communication_StandardFax_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Communication_StandardFax_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Communication_StandardFax_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the standard fax entry box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard - Telefaxeintrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Communication_StandardFax_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Communication_StandardFax_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Communication_StandardFax_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the standard e-mail entry box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard - EMaileintrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Communication_StandardEMail_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Communication_StandardEMail_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Communication_StandardEMail_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the standard e-mail entry box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard - EMaileintrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Communication_StandardEMail_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Communication_StandardEMail_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Communication_StandardEMail_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the standard internet entry box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard - Interneteintrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Communication_StandardInternet_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Communication_StandardInternet_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Communication_StandardInternet_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the standard internet entry box. It is the last of the communication
    ''' pairs.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard - Interneteintrag' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Communication_StandardInternet_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Communication_StandardInternet_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Communication_StandardInternet_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Company legal data starts here: legal form, owners, register court, register number, VAT
    ''' identification number and tax number. Each is a help/tooltip pair.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Geschäftsform' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CorporationForm_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_CorporationForm_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_CorporationForm_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the legal form ("Geschäftsform") box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Geschäftsform' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CorporationForm_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_CorporationForm_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_CorporationForm_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the first owner or managing director box ("Inhaber / Gf.").
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Inhaber / Gf.' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Owner1_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Owner1_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Owner1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the first owner or managing director box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Inhaber / Gf.' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Owner1_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Owner1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Owner1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Owner2 properties carry the same Description text as the Owner1 properties. In a
    ''' property grid only the property name tells the two boxes apart.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Inhaber / Gf.' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Owner2_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Owner2_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Owner2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the second owner or managing director box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Inhaber / Gf.' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Owner2_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Owner2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Owner2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the register court ("Registergericht") box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Registergericht' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_RegisterJustice_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_RegisterJustice_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_RegisterJustice_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the register court box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Registergericht' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_RegisterJustice_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_RegisterJustice_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_RegisterJustice_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the register number box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Register-Nummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_RegisterNumber_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_RegisterNumber_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_RegisterNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the register number box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Register-Nummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_RegisterNumber_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_RegisterNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_RegisterNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the VAT identification number box ("U.St.Id.Nr.").
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'U.St.Id.Nr.' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_SalesTaxIdentificationNumber_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_SalesTaxIdentificationNumber_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_SalesTaxIdentificationNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the VAT identification number box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'U.St.Id.Nr.' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_SalesTaxIdentificationNumber_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_SalesTaxIdentificationNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_SalesTaxIdentificationNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the tax number ("Steuernummer") box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Steuernummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_TaxNumber_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_TaxNumber_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_TaxNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the tax number box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Steuernummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_TaxNumber_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_TaxNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_TaxNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the employee count box. The caption is plain text even though the box holds
    ''' a number, so no numeric formatting is applied here.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Anzahl Mitarbeiter' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CountUser_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_CountUser_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_CountUser_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the employee count box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Anzahl Mitarbeiter' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_CountUser_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_CountUser_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_CountUser_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Customer master data fields start here: main type, customer since, number, debtor number,
    ''' lock, lock info, trade, group, category, identifier and tour.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Haupt-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_MainType_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_MainType_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_MainType_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the customer main type box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Haupt-Art' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_MainType_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_MainType_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_MainType_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the "customer since" box. Like every property here it is a string, so it
    ''' holds caption text, not a date value.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- seit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Since_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Since_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Since_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the "customer since" box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- seit' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Since_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Since_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Since_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the customer number box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Nummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Number_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Number_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Number_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the customer number box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Nummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Number_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Number_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Number_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the customer debtor number box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Debitornummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_DebitorNumber_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_DebitorNumber_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_DebitorNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the customer debtor number box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Debitornummer' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_DebitorNumber_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_DebitorNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_DebitorNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the customer lock ("Sperre") box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Sperre' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Lock_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Lock_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Lock_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the customer lock box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Sperre' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Lock_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Lock_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Lock_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the box with the information about a customer lock.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Sperrinfo' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_LockInfo_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_LockInfo_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_LockInfo_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the customer lock information box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Sperrinfo' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_LockInfo_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_LockInfo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_LockInfo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the customer trade or industry ("Branche") box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Branche' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Trade_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Trade_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Trade_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the customer trade box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Branche' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Trade_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Trade_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Trade_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the customer group box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Gruppe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Group_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Group_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Group_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the customer group box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Gruppe' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Group_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Group_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Group_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the customer category box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Kategorie' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Category_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Category_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Category_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the customer category box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Kategorie' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Category_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Category_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Category_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the customer identifier box. Its Description says this marks a customer as
    ''' a dealer or an end customer.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Kennung (Händler- oder Endkunde)' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Identifier_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Identifier_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Identifier_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the customer identifier box, the dealer or end customer marker.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Kennung (Händler- oder Endkunde)' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Identifier_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Identifier_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Identifier_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for the customer tour box.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Tour' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Tour_1Normal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Tour_1Normal_Private
        End Get
        Set(value As String)
            Text_TextBoxPlaceHolder_Customer_Tour_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip caption for the customer tour box. Like the others, it is a direct read and write of
    ''' its own field.
    ''' </summary>
    <Category("TextBoxPlaceHolder"), Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Kunde- Tour' ein.")>
    Public Overridable Property Text_TextBoxPlaceHolder_Customer_Tour_3ToolTipNormal As String
        Get
            Return Text_TextBoxPlaceHolder_Customer_Tour_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Closing setter of the group. Overwriting it replaces only this one tooltip and
            ' leaves every other caption in the class untouched.
            Text_TextBoxPlaceHolder_Customer_Tour_3ToolTipNormal_Private = value
        End Set
    End Property

End Class
