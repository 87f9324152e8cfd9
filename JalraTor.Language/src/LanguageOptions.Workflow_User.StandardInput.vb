' Holds the editable captions and tooltip texts for radio buttons in the Workflow_User settings
' area. The groups cover the icon size for document positions, the phone popup mode, the default
' document type for commercial-agency and billing entry, and the default output for master-record,
' address and contact-person lists. Each String property is a plain pass-through over a private
' field, and the four rad_-prefixed properties are Text-typed auto-properties. Every property
' carries the same Category, so a PropertyGrid gathers them under one Workflow_User heading, and
' each German Description becomes the help text shown for the selected entry. The String captions
' and tooltips come in matching _1Normal and _3ToolTipNormal pairs, one pair per option.
Imports JalraTor.Language.Constants
Imports Microsoft.VisualBasic.CompilerServices


Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Korrekturen_Constants_Benutzer_Workflow"
    ''' <summary>
    ''' This is an auto-property, so it holds Nothing until something assigns it. Content
    ''' serialization visibility makes the Windows Forms code serializer write out the members of
    ''' the held Text object instead of assigning the object reference. The String properties below
    ''' lack this attribute, so they use the default Visible mode and serialize their value
    ''' directly.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Verhalten - ICONs anzeigen unter Beleg-Positionen - Anzeige 64x64 Pixel' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_DocumentPositionIcon_64 As Text
#End Region

#Region "Korrekturen_Telefonie_Popup"
    ''' <summary>
    ''' This region covers four phone popup modes: Normal, TopMost, Balloon and None. Each mode has
    ''' a caption and a tooltip property. The getter returns the stored field as it is, with no
    ''' trimming, default or fallback, so an unassigned caption reads back as Nothing and any
    ''' control bound to it must cope with that.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Telefonie-Popup' an.")>
    Public Overridable Property RadioButton_WorkflowUserPhonePopupNormal_1Normal As String
        Get
            ' Reading has no side effects, so repeated reads return the same string reference
            ' until the setter runs again.
            Return RadioButton_WorkflowUserPhonePopupNormal_1Normal_Private
        End Get
        Set(value As String)
            ' Assignment is unconditional: Nothing, an empty string or a value equal to the
            ' current one are all stored as given. No change notification is raised, so a control
            ' already showing the old text keeps it until the property is read again.
            RadioButton_WorkflowUserPhonePopupNormal_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The tooltip for the Normal popup mode is linked to its caption only by the shared
    ''' PhonePopupNormal stem in both names. Setting one never touches the other, so both must be
    ''' maintained together when a mode is added or renamed.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Telefonie-Popup' an.")>
    Public Overridable Property RadioButton_WorkflowUserPhonePopupNormal_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserPhonePopupNormal_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Strings are immutable, so after assignment the caller cannot change the stored
            ' tooltip through its own reference; only another call to this setter replaces it.
            RadioButton_WorkflowUserPhonePopupNormal_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the TopMost popup mode. Because the property is Overridable, a
    ''' derived class can replace the accessors. An override that skips MyBase reads and writes its
    ''' own storage and leaves the private field unchanged, so code in this class that uses the
    ''' field directly would then see a different value.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Telefonie-Popup' an.")>
    Public Overridable Property RadioButton_WorkflowUserPhonePopupTopMost_1Normal As String
        Get
            ' The getter goes straight to the field rather than through another property, so any
            ' override of this property does not affect what this class reads internally from the
            ' field.
            Return RadioButton_WorkflowUserPhonePopupTopMost_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserPhonePopupTopMost_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This tooltip text belongs to the TopMost option and follows the same get/set pattern as the
    ''' caption above. The Description string is fixed metadata, so renaming the property leaves the
    ''' help text in the PropertyGrid unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Telefonie-Popup' an.")>
    Public Overridable Property RadioButton_WorkflowUserPhonePopupTopMost_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserPhonePopupTopMost_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserPhonePopupTopMost_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the Balloon popup mode, the third of the four modes. The Category
    ''' text must match the other entries exactly, character for character, because a PropertyGrid
    ''' groups properties by that string and a variant spelling would open a separate heading.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Telefonie-Popup' an.")>
    Public Overridable Property RadioButton_WorkflowUserPhonePopupBalloon_1Normal As String
        Get
            Return RadioButton_WorkflowUserPhonePopupBalloon_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserPhonePopupBalloon_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Balloon tooltip. Its Description is shared word for word with the other popup
    ''' tooltips, so the help pane shows the same generic text whichever of the four tooltip entries
    ''' is selected.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Telefonie-Popup' an.")>
    Public Overridable Property RadioButton_WorkflowUserPhonePopupBalloon_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserPhonePopupBalloon_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserPhonePopupBalloon_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the None option, which completes the four popup modes. Like the
    ''' others, it accepts any string and performs no check that the four captions differ from each
    ''' other.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Telefonie-Popup' an.")>
    Public Overridable Property RadioButton_WorkflowUserPhonePopupNone_1Normal As String
        Get
            Return RadioButton_WorkflowUserPhonePopupNone_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserPhonePopupNone_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the None tooltip, the last of eight popup properties in this region. Each of the
    ''' four modes contributes exactly one caption and one tooltip.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Telefonie-Popup' an.")>
    Public Overridable Property RadioButton_WorkflowUserPhonePopupNone_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserPhonePopupNone_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserPhonePopupNone_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "Korrekturen_Benutzer_Constants_Standard-Eingabe Handelsvertreter"
    ''' <summary>
    ''' This region holds three Text auto-properties for the commercial-agency input character:
    ''' None, WithoutArticle and WithArticle. Unlike the String captions elsewhere in this file,
    ''' they have no separate tooltip properties. All three share the same Content serialization
    ''' setting, so the designer writes each object's inner values rather than its reference.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Standard Eingabe Handelsvertretung - Keine Standardeingabe-Art (Auswahl)' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_CommercialAgency_InputCharacter_None As Text

    ''' <summary>
    ''' This is the WithoutArticle option. As an Overridable auto-property, it has a
    ''' compiler-generated backing field that is not reachable by name from code here, so a derived
    ''' class can change its value only through the property.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Standard Eingabe Handelsvertretung - ohne Artikel' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_CommercialAgency_InputCharacter_WithoutArticle As Text

    ''' <summary>
    ''' This is the WithArticle option, the third in the set. It starts as Nothing like the other
    ''' two, so code reading any of them before assignment must handle Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Konstanten - Benutzer - Standard Eingabe Handelsvertretung - mit Artikel' ein.")>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_CommercialAgency_InputCharacter_WithArticle As Text
#End Region


#Region "Korrekturen_Standard-Eingabe Handelsvertreter-Belege"
    ''' <summary>
    ''' This region covers default input for commercial-agency documents with six options: None,
    ''' Offering, Order, Delivery, Bill and Credit. The billing region below repeats these and adds
    ''' Booking, giving seven options there. The two regions use different stems, CommercialAgency
    ''' and Billing, so a caption set for one never shows up in the other.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - keine Standardeingabe (Auswahl)' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputNone_1Normal As String
        Get
            ' The getter returns whatever was last assigned, and nothing here falls back to the
            ' billing-region text when this one is empty.
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputNone_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserCommercialAgencyStandardInputNone_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the None choice in the commercial-agency group. Its Description
    ''' names the same area as the caption above, which keeps the two entries visibly paired in the
    ''' PropertyGrid help pane.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - keine Standardeingabe (Auswahl)' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputNone_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputNone_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserCommercialAgencyStandardInputNone_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Offering caption. The group lists options in the order None, Offering, Order,
    ''' Delivery, Bill, Credit, and the billing group keeps that same order for its first six
    ''' entries.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - Angebot' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputOffering_1Normal As String
        Get
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputOffering_1Normal_Private
        End Get
        Set(value As String)
            ' The setter stores the value without comparing it to the billing-region Offering
            ' caption, so the two can hold different wording.
            RadioButton_WorkflowUserCommercialAgencyStandardInputOffering_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - Angebot' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputOffering_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputOffering_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserCommercialAgencyStandardInputOffering_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Order caption for commercial-agency input. It is independent of
    ''' RadioButton_WorkflowUserBillingStandardInputOrder_1Normal even though both describe an order
    ''' choice.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - Auftrag' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputOrder_1Normal As String
        Get
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputOrder_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserCommercialAgencyStandardInputOrder_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - Auftrag' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputOrder_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputOrder_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserCommercialAgencyStandardInputOrder_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Delivery caption. The naming pattern is the group prefix, then the option, then
    ''' _1Normal for the caption or _3ToolTipNormal for the tooltip. Keeping that pattern lets each
    ''' option's two texts be found by name.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - Lieferschein' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputDelivery_1Normal As String
        Get
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputDelivery_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserCommercialAgencyStandardInputDelivery_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - Lieferschein' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputDelivery_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputDelivery_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserCommercialAgencyStandardInputDelivery_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Bill caption for commercial-agency documents. Like every String property here,
    ''' it has no length limit, so a long caption is stored in full and any truncation is left to
    ''' whatever displays it.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - Rechnung' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputBill_1Normal As String
        Get
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputBill_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserCommercialAgencyStandardInputBill_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - Rechnung' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputBill_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputBill_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserCommercialAgencyStandardInputBill_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Credit caption, the last option in the commercial-agency group, which has no
    ''' Booking option unlike the billing group that follows.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - Gutschrift' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputCredit_1Normal As String
        Get
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputCredit_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserCommercialAgencyStandardInputCredit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Credit tooltip. With it, the commercial-agency region holds twelve String
    ''' properties, which is six options with two texts each.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Handelsvertreter-Belege - Gutschrift' an.")>
    Public Overridable Property RadioButton_WorkflowUserCommercialAgencyStandardInputCredit_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserCommercialAgencyStandardInputCredit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserCommercialAgencyStandardInputCredit_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "Korrekturen_Standard-Eingabe Fakturierung-Belege"
    ''' <summary>
    ''' This region covers default input for billing documents. It holds seven caption and tooltip
    ''' pairs: None, Offering, Order, Delivery, Bill, Credit and Booking. The first six mirror the
    ''' commercial-agency group by option name but use the Billing stem and their own fields.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - keine Standardeingabe (Auswahl)' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputNone_1Normal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputNone_1Normal_Private
        End Get
        Set(value As String)
            ' An empty string stored here stays empty; nothing substitutes a default caption.
            RadioButton_WorkflowUserBillingStandardInputNone_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - keine Standardeingabe (Auswahl)' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputNone_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputNone_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputNone_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Offering caption for billing input. Its Description text says Faktura-Belege
    ''' where the commercial-agency counterpart says Handelsvertreter-Belege, and that wording is
    ''' the only visible difference between the two groups in the grid help pane.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Angebot' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputOffering_1Normal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputOffering_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputOffering_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Angebot' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputOffering_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputOffering_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputOffering_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Order caption in the billing group. The getter and setter touch only their own
    ''' field, so reading or writing one option has no effect on any other option's text.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Auftrag' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputOrder_1Normal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputOrder_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputOrder_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Auftrag' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputOrder_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputOrder_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputOrder_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Delivery caption for billing input. It follows the same unchecked pass-through
    ''' pattern, so Nothing written here is returned as Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Lieferschein' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputDelivery_1Normal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputDelivery_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputDelivery_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Lieferschein' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputDelivery_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputDelivery_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputDelivery_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Bill caption in the billing group. It is distinct from the Bill caption of the
    ''' commercial-agency group, and each is stored in a field named after its own property.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Rechnung' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputBill_1Normal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputBill_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputBill_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Rechnung' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputBill_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputBill_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputBill_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Credit caption for billing input, the last option the billing group shares with
    ''' the commercial-agency group.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Gutschrift' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputCredit_1Normal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputCredit_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputCredit_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Gutschrift' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputCredit_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputCredit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputCredit_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Booking option exists only in the billing group, and its German Description calls it
    ''' Bestellung. It is the seventh pair, added after Credit, so it has no commercial-agency
    ''' counterpart.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Bestellung' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputBooking_1Normal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputBooking_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputBooking_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the Booking option and closes the billing region, which holds
    ''' fourteen String properties.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Standard-Eingabe bei Faktura-Belege - Bestellung' an.")>
    Public Overridable Property RadioButton_WorkflowUserBillingStandardInputBooking_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserBillingStandardInputBooking_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserBillingStandardInputBooking_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "Mitarbeiter-Workflow - Selektion der Standard Stammsatz-Liste"
    ''' <summary>
    ''' This region sets the default output for the master-record list with three options:
    ''' Selection, Preview and Printer, each with a caption and a tooltip. The same three-option
    ''' layout repeats for the address list below, using the Address stem instead of Main.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Stammsatz-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionMainSelection_1Normal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionMainSelection_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionMainSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Selection tooltip for the master-record list. Its field is written only by this
    ''' setter among the code shown here, so the stored text changes only when this property is
    ''' assigned.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Stammsatz-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionMainSelection_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionMainSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionMainSelection_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Preview caption, the second of the three master-record options. It shares the
    ''' get/set pattern of the Selection entry but uses its own field.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Stammsatz-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionMainPreview_1Normal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionMainPreview_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionMainPreview_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Stammsatz-Liste - Voreinstellung Vorschau' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionMainPreview_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionMainPreview_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionMainPreview_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Printer caption for the master-record list and the third option of the group.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Stammsatz-Liste - Voreinstellung Drucker' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionMainPrinter_1Normal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionMainPrinter_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionMainPrinter_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Printer tooltip, which completes the three pairs for the master-record list.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Stammsatz-Liste - Voreinstellung Drucker' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionMainPrinter_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionMainPrinter_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionMainPrinter_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "Mitarbeiter-Workflow - Selektion der Standard Adress-Liste"
    ''' <summary>
    ''' The address list uses the same three options as the master-record list: Selection, Preview
    ''' and Printer. Each option has its own fields, so one list's texts can be changed without
    ''' affecting the other's.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Adress-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionAddressSelection_1Normal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionAddressSelection_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionAddressSelection_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Adress-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionAddressSelection_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionAddressSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionAddressSelection_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Preview caption for the address list, which is independent of the master-record
    ''' Preview caption.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Adress-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionAddressPreview_1Normal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionAddressPreview_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionAddressPreview_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Adress-Liste - Voreinstellung Vorschau' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionAddressPreview_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionAddressPreview_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionAddressPreview_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Printer caption for the address list. Like the others, it accepts Nothing, and
    ''' the getter returns it unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Adress-Liste - Voreinstellung Drucker' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionAddressPrinter_1Normal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionAddressPrinter_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionAddressPrinter_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the Printer tooltip, which finishes the six address-list properties.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Adress-Liste - Voreinstellung Drucker' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionAddressPrinter_3ToolTipNormal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionAddressPrinter_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionAddressPrinter_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "Mitarbeiter-Workflow - Selektion der Standard Ansprechpartner-Liste"
    ''' <summary>
    ''' The contact-person list region holds one caption and tooltip pair, for the Selection option,
    ''' with no Preview or Printer entries in this file.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Ansprechpartner-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionContactPersonSelection_1Normal As String
        Get
            Return RadioButton_WorkflowUserReportSelectionContactPersonSelection_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_WorkflowUserReportSelectionContactPersonSelection_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_User")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Mitarbeiter-Workflow - Selektion der Standard Ansprechpartner-Liste - Voreinstellung Auswahl' an.")>
    Public Overridable Property RadioButton_WorkflowUserReportSelectionContactPersonSelection_3ToolTipNormal As String
        Get
            ' The getter returns the stored tooltip unchanged, with the same no-fallback behaviour
            ' as every other String property in this class file.
            Return RadioButton_WorkflowUserReportSelectionContactPersonSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' This is the last setter in the file. It stores the value as given, accepting Nothing
            ' or an empty string like the rest, and raises no event.
            RadioButton_WorkflowUserReportSelectionContactPersonSelection_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

End Class
