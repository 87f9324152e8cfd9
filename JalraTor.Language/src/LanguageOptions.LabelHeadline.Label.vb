Imports System.ComponentModel

Partial Public Class LanguageOptions

#Region "Serial Document"

#Region "LabelDunningLetterName"

        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Mahnung-Name' ein.
        ''' </summary>
        <Category("Label"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Mahnung-Name' ein.")>
        Overridable Property LabelDunningLetterName_1Normal() As String
            Get
                ' This returns the field exactly as stored, with no fallback to a default caption.
                ' A caption that was never set or was set to Nothing comes back that way. The
                ' property is Overridable, so a derived class may return something other than this
                ' field.
                Return LabelDunningLetterName_1Normal_Private
            End Get
            Set(value As String)
                ' This stores the value without trimming, length checks or a Nothing check, and
                ' raises no change notification. Controls already showing the caption are not
                ' refreshed by this setter.
                LabelDunningLetterName_1Normal_Private = value
            End Set
        End Property

        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Mahnung-Name' ein.
        ''' </summary>
        <Category("Label"),
        Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Mahnung-Name' ein.")>
        Overridable Property LabelDunningLetterName_3ToolTipNormal() As String
            Get
                ' The tooltip lives in its own field, separate from the caption. Within a category
                ' the property grid lists names alphabetically, so the _1 caption sorts before
                ' this _3 tooltip; renaming either one changes that order.
                Return LabelDunningLetterName_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' Writing the tooltip leaves the caption field untouched. An empty tooltip and a
                ' filled caption are a valid pair as far as this code goes.
                LabelDunningLetterName_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelDunningLetterDescription"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Mahnung-Beschreibung' ein.
        ''' </summary>
        <Category("Label"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Mahnung-Beschreibung' ein.")>
        Overridable Property LabelDunningLetterDescription_1Normal() As String
            Get
                ' The getter has no side effects. Reading it from the property editor or at
                ' runtime never changes state.
                Return LabelDunningLetterDescription_1Normal_Private
            End Get
            Set(value As String)
                ' This accepts any string, including empty or Nothing, and stores it unchanged.
                LabelDunningLetterDescription_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Mahnung-Beschreibung' ein.
        ''' </summary>
        <Category("Label"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Mahnung-Beschreibung' ein.")>
        Overridable Property LabelDunningLetterDescription_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip. It may be Nothing if never set, because no
                ' default is applied here.
                Return LabelDunningLetterDescription_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This stores the tooltip as given. Nothing links it to the matching caption.
                LabelDunningLetterDescription_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelLetterName"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Brief-Name' ein.
        ''' </summary>
        <Category("Label"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Brief-Name' ein.")>
        Overridable Property LabelLetterName_1Normal() As String
            Get
                ' The Category text "Label" groups this with the other serial-document labels in
                ' the editor. The grouping is by exact string, so a changed spelling starts a new
                ' group.
                Return LabelLetterName_1Normal_Private
            End Get
            Set(value As String)
                ' This is a plain assignment with no validation or notification.
                LabelLetterName_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Brief-Name' ein.
        ''' </summary>
        <Category("Label"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Brief-Name' ein.")>
        Overridable Property LabelLetterName_3ToolTipNormal() As String
            Get
                ' This returns the tooltip field as stored.
                Return LabelLetterName_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This overwrites the previous tooltip with no check on content.
                LabelLetterName_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelLetterDescription"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Brief-Beschreibung' ein.
        ''' </summary>
        <Category("Label"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Brief-Beschreibung' ein.")>
        Overridable Property LabelLetterDescription_1Normal() As String
            Get
                ' This returns the caption field unchanged, including Nothing when unset.
                Return LabelLetterDescription_1Normal_Private
            End Get
            Set(value As String)
                ' This is stored as given, and empty strings are kept rather than replaced.
                LabelLetterDescription_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Brief-Beschreibung' ein.
        ''' </summary>
        <Category("Label"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Brief-Beschreibung' ein.")>
        Overridable Property LabelLetterDescription_3ToolTipNormal() As String
            Get
                ' The tooltip getter reads only its own field.
                Return LabelLetterDescription_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is a plain store, and an override in a derived class may add behaviour
                ' here.
                LabelLetterDescription_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelNewsletterName"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Newsletter-Name' ein.
        ''' </summary>
        <Category("Label"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Newsletter-Name' ein.")>
        Overridable Property LabelNewsletterName_1Normal() As String
            Get
                ' The property editor shows the Description attribute text, not the XML summary.
                ' Both must be edited to keep them consistent.
                Return LabelNewsletterName_1Normal_Private
            End Get
            Set(value As String)
                ' This accepts Nothing and stores it unchanged.
                LabelNewsletterName_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Newsletter-Name' ein.
        ''' </summary>
        <Category("Label"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Newsletter-Name' ein.")>
        Overridable Property LabelNewsletterName_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip without a fallback to the caption.
                Return LabelNewsletterName_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is stored independently of the newsletter caption field.
                LabelNewsletterName_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelNewsletterDescription"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Newsletter-Beschreibung' ein.
        ''' </summary>
        <Category("Label"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Newsletter-Beschreibung' ein.")>
        Overridable Property LabelNewsletterDescription_1Normal() As String
            Get
                ' This returns the caption as stored.
                Return LabelNewsletterDescription_1Normal_Private
            End Get
            Set(value As String)
                ' There is no validation, so whitespace-only captions are kept.
                LabelNewsletterDescription_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Newsletter-Beschreibung' ein.
        ''' </summary>
        <Category("Label"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Newsletter-Beschreibung' ein.")>
        Overridable Property LabelNewsletterDescription_3ToolTipNormal() As String
            Get
                ' This returns the tooltip field unchanged.
                Return LabelNewsletterDescription_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is a plain assignment that raises no notification.
                LabelNewsletterDescription_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelSearchFilterSerialLetter"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Filter Serien-Brief' ein.
        ''' </summary>
        <Category("Label"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Filter Serien-Brief' ein.")>
        Overridable Property LabelSearchFilterSerialLetter_1Normal() As String
            Get
                ' This returns the filter caption exactly as stored.
                Return LabelSearchFilterSerialLetter_1Normal_Private
            End Get
            Set(value As String)
                ' This stores the value without any check.
                LabelSearchFilterSerialLetter_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Filter Serien-Brief' ein.
        ''' </summary>
        <Category("Label"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Filter Serien-Brief' ein.")>
        Overridable Property LabelSearchFilterSerialLetter_3ToolTipNormal() As String
            Get
                ' This returns the tooltip field, which may be Nothing when unset.
                Return LabelSearchFilterSerialLetter_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This stores the tooltip independently of the caption.
                LabelSearchFilterSerialLetter_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelSearchFilterSerialFax"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Filter Serien-Fax' ein.
        ''' </summary>
        <Category("Label"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Filter Serien-Fax' ein.")>
        Overridable Property LabelSearchFilterSerialFax_1Normal() As String
            Get
                ' This returns the stored caption. It has no default when the field is empty.
                Return LabelSearchFilterSerialFax_1Normal_Private
            End Get
            Set(value As String)
                ' The assignment accepts any string, including Nothing.
                LabelSearchFilterSerialFax_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Filter Serien-Fax' ein.
        ''' </summary>
        <Category("Label"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Filter Serien-Fax' ein.")>
        Overridable Property LabelSearchFilterSerialFax_3ToolTipNormal() As String
            Get
                ' The getter reads only the tooltip field and has no side effects.
                Return LabelSearchFilterSerialFax_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This overwrites the tooltip without validation.
                LabelSearchFilterSerialFax_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelSearchFilterSerialEMail"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Filter Serien-E-Mail' ein.
        ''' </summary>
        <Category("Label"),
        Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Filter Serien-E-Mail' ein.")>
        Overridable Property LabelSearchFilterSerialEMail_1Normal() As String
            Get
                ' This returns the caption as stored.
                Return LabelSearchFilterSerialEMail_1Normal_Private
            End Get
            Set(value As String)
                ' This is a plain store with no change notification.
                LabelSearchFilterSerialEMail_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Filter Serien-E-Mail' ein.
        ''' </summary>
        <Category("Label"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Filter Serien-E-Mail' ein.")>
        Overridable Property LabelSearchFilterSerialEMail_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip unchanged.
                Return LabelSearchFilterSerialEMail_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is stored as given; empty and Nothing are accepted alike.
                LabelSearchFilterSerialEMail_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "Headline"

#Region "LabelHeadlineOption"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Optionen' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Optionen' an.")>
        Overridable Property LabelHeadlineOption_1Normal() As String
            Get
                ' Headline properties use Category "LabelHeadline", which puts them in a separate
                ' editor group from the "Label" group above.
                Return LabelHeadlineOption_1Normal_Private
            End Get
            Set(value As String)
                ' This stores the headline caption without validation.
                LabelHeadlineOption_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Optionen' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Optionen' an.")>
        Overridable Property LabelHeadlineOption_3ToolTipNormal() As String
            Get
                ' This returns the headline tooltip field unchanged.
                Return LabelHeadlineOption_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is stored independently of the headline caption.
                LabelHeadlineOption_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelHeadlineWorkflow"

        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Workflow' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Workflow' an.")>
        Overridable Property LabelHeadlineWorkflow_1Normal() As String
            Get
                ' This returns the caption field; Nothing comes back if it was never set.
                Return LabelHeadlineWorkflow_1Normal_Private
            End Get
            Set(value As String)
                ' This is a plain assignment, and Overridable lets a derived class change what
                ' happens here.
                LabelHeadlineWorkflow_1Normal_Private = value
            End Set
        End Property

        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Workflow' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Workflow' an.")>
        Overridable Property LabelHeadlineWorkflow_3ToolTipNormal() As String
            Get
                ' This returns the tooltip as stored.
                Return LabelHeadlineWorkflow_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This stores the tooltip without checks.
                LabelHeadlineWorkflow_3ToolTipNormal_Private = value
            End Set
        End Property

#End Region

#Region "LabelHeadlineConstantTypes"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Konstanten Stammsatz-Arten' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Konstanten Stammsatz-Arten' an.")>
        Overridable Property LabelHeadlineConstantTypes_1Normal() As String
            Get
                ' This returns the stored caption with no fallback.
                Return LabelHeadlineConstantTypes_1Normal_Private
            End Get
            Set(value As String)
                ' This accepts any value, including Nothing.
                LabelHeadlineConstantTypes_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Konstanten Stammsatz-Arten' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Konstanten Stammsatz-Arten' an.")>
        Overridable Property LabelHeadlineConstantTypes_3ToolTipNormal() As String
            Get
                ' This returns the tooltip field unchanged.
                Return LabelHeadlineConstantTypes_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is a plain store with no notification.
                LabelHeadlineConstantTypes_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region


#Region "LabelHeadlineOrganisationGeneral"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Organisation Allgemein' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Organisation Allgemein' an.")>
        Overridable Property LabelHeadlineOrganisationGeneral_1Normal() As String
            Get
                ' This returns the caption as stored.
                Return LabelHeadlineOrganisationGeneral_1Normal_Private
            End Get
            Set(value As String)
                ' This is stored unchanged; no trimming is done.
                LabelHeadlineOrganisationGeneral_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Organisation Allgemein' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Organisation Allgemein' an.")>
        Overridable Property LabelHeadlineOrganisationGeneral_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip.
                Return LabelHeadlineOrganisationGeneral_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is stored independently of the caption field.
                LabelHeadlineOrganisationGeneral_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelHeadlineOrganisationLegitimate"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Organisation Rechtliches' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Organisation Rechtliches' an.")>
        Overridable Property LabelHeadlineOrganisationLegitimate_1Normal() As String
            Get
                ' This returns the caption field unchanged.
                Return LabelHeadlineOrganisationLegitimate_1Normal_Private
            End Get
            Set(value As String)
                ' This is a plain assignment with no validation.
                LabelHeadlineOrganisationLegitimate_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Organisation Rechtliches' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Organisation Rechtliches' an.")>
        Overridable Property LabelHeadlineOrganisationLegitimate_3ToolTipNormal() As String
            Get
                ' This returns the tooltip as stored, possibly Nothing.
                Return LabelHeadlineOrganisationLegitimate_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This stores the tooltip without checks.
                LabelHeadlineOrganisationLegitimate_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelHeadlineOrganisationTypes"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Organisations-Arten' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Organisations-Arten' an.")>
        Overridable Property LabelHeadlineOrganisationTypes_1Normal() As String
            Get
                ' This returns the stored caption.
                Return LabelHeadlineOrganisationTypes_1Normal_Private
            End Get
            Set(value As String)
                ' This accepts empty or Nothing and stores it as given.
                LabelHeadlineOrganisationTypes_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Organisations-Arten' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Organisations-Arten' an.")>
        Overridable Property LabelHeadlineOrganisationTypes_3ToolTipNormal() As String
            Get
                ' This returns the tooltip field unchanged.
                Return LabelHeadlineOrganisationTypes_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is a plain store with no change notification.
                LabelHeadlineOrganisationTypes_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelHeadlineGeoDefault"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Geo-Vorgaben' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Geo-Vorgaben' an.")>
        Overridable Property LabelHeadlineGeoDefault_1Normal() As String
            Get
                ' This returns the caption with no default applied.
                Return LabelHeadlineGeoDefault_1Normal_Private
            End Get
            Set(value As String)
                ' This stores the value without validation.
                LabelHeadlineGeoDefault_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Geo-Vorgaben' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Geo-Vorgaben' an.")>
        Overridable Property LabelHeadlineGeoDefault_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip.
                Return LabelHeadlineGeoDefault_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is stored independently of the caption.
                LabelHeadlineGeoDefault_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "VoIP_Connection"

        ''' <summary>
        ''' Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Option - Überschrift' ein.
        ''' </summary>
        <Category("VoIP_Connection"),
        Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Option - Überschrift' ein."),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Overridable Property lbl_Telephony_Option_Headline As Text
            Get
                ' Content visibility makes the designer serializer write the members of the
                ' returned Text object instead of the reference. If this getter built a new
                ' instance on each call, edits made through it would be lost, so it must return
                ' the stored field.
                Return _lbl_Telephony_Option_Headline
            End Get
            Set(value As Text)
                ' This replaces the whole Text reference without any check. Nothing is stored as
                ' given, and callers that read members of this property must then test for Nothing
                ' first.
                _lbl_Telephony_Option_Headline = value
            End Set
        End Property

        ''' <summary>
        ''' Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Option - VoIP' ein.
        ''' </summary>
        <Category("VoIP_Connection"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Option - VoIP' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Overridable Property lbl_Telephony_Option_VoIP As Text
            Get
                ' Same Content serialization rule as the telephony headline. This getter has to
                ' return the one stored instance so that member edits persist.
                Return _lbl_Telephony_Option_VoIP
            End Get
            Set(value As Text)
                ' This swaps the stored Text reference without validation or change notification.
                ' Nothing is accepted.
                _lbl_Telephony_Option_VoIP = value
            End Set
        End Property

        ''' <summary>
        ''' Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Option - Sonstiges' ein.
        ''' </summary>
        <Category("VoIP_Connection"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Option - Sonstiges' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Overridable Property lbl_Telephony_Option_Other As Text
            Get
                ' This returns the stored Text instance unchanged. Content serialization relies on
                ' getting the same object back on each read.
                Return _lbl_Telephony_Option_Other
            End Get
            Set(value As Text)
                ' Assigning here replaces the reference. Anything still holding the previous Text
                ' instance keeps seeing the previous captions.
                _lbl_Telephony_Option_Other = value
            End Set
        End Property

        ''' <summary>
        ''' Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Option - Sonstiges' ein.
        ''' </summary>
        <Category("VoIP_Connection"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - Option - Sonstiges' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Overridable Property lbl_Telephony_Option_ACD As Text
            Get
                ' This follows the pattern of the other telephony Text properties: no fallback,
                ' and the stored field comes back exactly as set.
                Return _lbl_Telephony_Option_ACD
            End Get
            Set(value As Text)
                ' This is stored without checks, and Nothing is accepted.
                _lbl_Telephony_Option_ACD = value
            End Set
        End Property

#End Region

#Region "LabelHeadline"

#Region "Cashregister"

#Region "General"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kasse' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kasse' an.")>
        Overridable Property LabelHeadlineCashRegister_1Normal() As String
            Get
                ' This uses the same "LabelHeadline" category as the earlier headlines. The editor
                ' merges all properties with that string into one group regardless of region.
                Return LabelHeadlineCashRegister_1Normal_Private
            End Get
            Set(value As String)
                ' This stores the caption without checks.
                LabelHeadlineCashRegister_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kasse' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kasse' an.")>
        Overridable Property LabelHeadlineCashRegister_3ToolTipNormal() As String
            Get
                ' This returns the tooltip field unchanged.
                Return LabelHeadlineCashRegister_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is a plain assignment.
                LabelHeadlineCashRegister_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "Address"

#Region "LabelHeadlineAddress"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Adresse' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Adresse' an.")>
        Overridable Property LabelHeadlineAddress_1Normal() As String
            Get
                ' This returns the caption as stored, including Nothing.
                Return LabelHeadlineAddress_1Normal_Private
            End Get
            Set(value As String)
                ' This is stored without validation or notification.
                LabelHeadlineAddress_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Adresse' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Adresse' an.")>
        Overridable Property LabelHeadlineAddress_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip.
                Return LabelHeadlineAddress_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This stores the tooltip separately from the caption.
                LabelHeadlineAddress_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelHeadlineLicenceAddress"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Lizenzadresse' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Lizenzadresse' an.")>
        Overridable Property LabelHeadlineLicenceAddress_1Normal() As String
            Get
                ' This returns the caption field unchanged.
                Return LabelHeadlineLicenceAddress_1Normal_Private
            End Get
            Set(value As String)
                ' This accepts any string and stores it unchanged.
                LabelHeadlineLicenceAddress_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Lizenzadresse' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Lizenzadresse' an.")>
        Overridable Property LabelHeadlineLicenceAddress_3ToolTipNormal() As String
            Get
                ' This returns the tooltip as stored.
                Return LabelHeadlineLicenceAddress_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is a plain store.
                LabelHeadlineLicenceAddress_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "Event"

#Region "LabelHeadlineEvent"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Ereignis' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Ereignis' an.")>
        Overridable Property LabelHeadlineEvent_1Normal() As String
            Get
                ' This returns the caption with no fallback.
                Return LabelHeadlineEvent_1Normal_Private
            End Get
            Set(value As String)
                ' This stores the value without checks.
                LabelHeadlineEvent_1Normal_Private = value
            End Set
        End Property

        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Ereignis' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Ereignis' an.")>
        Overridable Property LabelHeadlineEvent_3ToolTipNormal() As String
            Get
                ' This returns the tooltip field.
                Return LabelHeadlineEvent_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is stored independently of the caption.
                LabelHeadlineEvent_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelHeadlineReminder"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Wiedervorlage' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Wiedervorlage' an.")>
        Overridable Property LabelHeadlineReminder_1Normal() As String
            Get
                ' This returns the stored caption.
                Return LabelHeadlineReminder_1Normal_Private
            End Get
            Set(value As String)
                ' This is a plain assignment; Nothing is accepted.
                LabelHeadlineReminder_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Wiedervorlage' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Wiedervorlage' an.")>
        Overridable Property LabelHeadlineReminder_3ToolTipNormal() As String
            Get
                ' This returns the tooltip unchanged.
                Return LabelHeadlineReminder_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This stores the tooltip without validation.
                LabelHeadlineReminder_3ToolTipNormal_Private = value
            End Set
        End Property

#End Region

#End Region

#Region "Identifier"

#Region "LabelHeadlineIdentifier"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kennung' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kennung' an.")>
        Overridable Property LabelHeadlineIdentifier_1Normal() As String
            Get
                ' This returns the caption as stored.
                Return LabelHeadlineIdentifier_1Normal_Private
            End Get
            Set(value As String)
                ' This is stored without checks.
                LabelHeadlineIdentifier_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kennung' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kennung' an.")>
        Overridable Property LabelHeadlineIdentifier_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip.
                Return LabelHeadlineIdentifier_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is a plain store.
                LabelHeadlineIdentifier_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "Communication"

#Region "LabelHeadlineCommunication"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kommunikation' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kommunikation' an.")>
        Overridable Property LabelHeadlineCommunication_1Normal() As String
            Get
                ' This returns the caption field unchanged.
                Return LabelHeadlineCommunication_1Normal_Private
            End Get
            Set(value As String)
                ' This stores the value as given.
                LabelHeadlineCommunication_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kommunikation' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kommunikation' an.")>
        Overridable Property LabelHeadlineCommunication_3ToolTipNormal() As String
            Get
                ' This returns the tooltip as stored.
                Return LabelHeadlineCommunication_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is stored independently of the caption.
                LabelHeadlineCommunication_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "Billing"

#Region "LabelHeadlineBillingAdditionalInfo"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Faktura-Zusatzinformationen' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Faktura-Zusatzinformationen' an.")>
        Overridable Property LabelHeadlineBillingAdditionalInfo_1Normal() As String
            Get
                ' This returns the caption with no default.
                Return LabelHeadlineBillingAdditionalInfo_1Normal_Private
            End Get
            Set(value As String)
                ' This is a plain assignment without validation.
                LabelHeadlineBillingAdditionalInfo_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Faktura-Zusatzinformationen' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Faktura-Zusatzinformationen' an.")>
        Overridable Property LabelHeadlineBillingAdditionalInfo_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip.
                Return LabelHeadlineBillingAdditionalInfo_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This stores the tooltip unchanged.
                LabelHeadlineBillingAdditionalInfo_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "Event Linking"

#Region "LabelHeadlineEventLinking"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Ereignis-Verkettung' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Ereignis-Verkettung' an.")>
        Overridable Property LabelHeadlineEventLinking_1Normal() As String
            Get
                ' This returns the caption as stored.
                Return LabelHeadlineEventLinking_1Normal_Private
            End Get
            Set(value As String)
                ' This stores the value without checks.
                LabelHeadlineEventLinking_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Ereignis-Verkettung' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Ereignis-Verkettung' an.")>
        Overridable Property LabelHeadlineEventLinking_3ToolTipNormal() As String
            Get
                ' This returns the tooltip field.
                Return LabelHeadlineEventLinking_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is a plain store.
                LabelHeadlineEventLinking_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#End Region

#Region "Investigation of Article & Ariticle Variant positions"

#Region "LabelHeadlineArticlePositionSearch"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Artikel' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Artikel' an.")>
        Overridable Property LabelHeadlineArticlePositionSearch_1Normal() As String
            Get
                ' This returns the search headline caption unchanged.
                Return LabelHeadlineArticlePositionSearch_1Normal_Private
            End Get
            Set(value As String)
                ' This accepts Nothing and stores it as given.
                LabelHeadlineArticlePositionSearch_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Artikel' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Artikel' an.")>
        Overridable Property LabelHeadlineArticlePositionSearch_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip.
                Return LabelHeadlineArticlePositionSearch_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is stored independently of the caption.
                LabelHeadlineArticlePositionSearch_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#Region "LabelHeadlineArticleVariantPositionSearch"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Artikel-Varianten' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Artikel-Varianten' an.")>
        Overridable Property LabelHeadlineArticleVariantPositionSearch_1Normal() As String
            Get
                ' This returns the caption field as stored.
                Return LabelHeadlineArticleVariantPositionSearch_1Normal_Private
            End Get
            Set(value As String)
                ' This is a plain assignment.
                LabelHeadlineArticleVariantPositionSearch_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Artikel-Varianten' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Artikel-Varianten' an.")>
        Overridable Property LabelHeadlineArticleVariantPositionSearch_3ToolTipNormal() As String
            Get
                ' This returns the tooltip unchanged.
                Return LabelHeadlineArticleVariantPositionSearch_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This stores the tooltip without validation.
                LabelHeadlineArticleVariantPositionSearch_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "Bank Search"

#Region "LabelHeadlineBankCodeNumberSearch"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Bankleitzahl - Bank - Ort' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Bankleitzahl - Bank - Ort' an.")>
        Overridable Property LabelHeadlineBankCodeNumberSearch_1Normal() As String
            Get
                ' This returns the caption as stored.
                Return LabelHeadlineBankCodeNumberSearch_1Normal_Private
            End Get
            Set(value As String)
                ' This stores the value without checks.
                LabelHeadlineBankCodeNumberSearch_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Bankleitzahl - Bank - Ort' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Bankleitzahl - Bank - Ort' an.")>
        Overridable Property LabelHeadlineBankCodeNumberSearch_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip.
                Return LabelHeadlineBankCodeNumberSearch_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is a plain store.
                LabelHeadlineBankCodeNumberSearch_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "Postcode Search"

#Region "LabelHeadlinePostCodeSearch"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach PLZ - Ort - Ortsteil' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach PLZ - Ort - Ortsteil' an.")>
        Overridable Property LabelHeadlinePostCodeSearch_1Normal() As String
            Get
                ' This returns the caption field unchanged.
                Return LabelHeadlinePostCodeSearch_1Normal_Private
            End Get
            Set(value As String)
                ' This is stored as given.
                LabelHeadlinePostCodeSearch_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach PLZ - Ort - Ortsteil' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach PLZ - Ort - Ortsteil' an.")>
        Overridable Property LabelHeadlinePostCodeSearch_3ToolTipNormal() As String
            Get
                ' This returns the tooltip as stored.
                Return LabelHeadlinePostCodeSearch_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This stores the tooltip independently.
                LabelHeadlinePostCodeSearch_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "Street Search"

#Region "LabelHeadlineStreetSearch"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Strassen' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Strassen' an.")>
        Overridable Property LabelHeadlineStreetSearch_1Normal() As String
            Get
                ' This returns the caption with no fallback.
                Return LabelHeadlineStreetSearch_1Normal_Private
            End Get
            Set(value As String)
                ' This is a plain assignment.
                LabelHeadlineStreetSearch_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Strassen' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Strassen' an.")>
        Overridable Property LabelHeadlineStreetSearch_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip.
                Return LabelHeadlineStreetSearch_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This stores the tooltip without checks.
                LabelHeadlineStreetSearch_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "Country Search"

#Region "LabelHeadlineFederalStateSearch"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Strassen' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Strassen' an.")>
        Overridable Property LabelHeadlineFederalStateSearch_1Normal() As String
            Get
                ' This returns the caption field unchanged.
                Return LabelHeadlineFederalStateSearch_1Normal_Private
            End Get
            Set(value As String)
                ' This is stored as given.
                LabelHeadlineFederalStateSearch_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Bundesland' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Bundesland' an.")>
        Overridable Property LabelHeadlineFederalStateSearch_3ToolTipNormal() As String
            Get
                ' This returns the tooltip as stored.
                Return LabelHeadlineFederalStateSearch_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is a plain store.
                LabelHeadlineFederalStateSearch_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region

#Region "CommunicationType Search"

#Region "LabelHeadlineCommunicationTypeSearch"
        ''' <summary>
        ''' Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kommunikations-Type' an.
        ''' </summary>
        <Category("LabelHeadline"),
        Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kommunikations-Type' an.")>
        Overridable Property LabelHeadlineCommunicationTypeSearch_1Normal() As String
            Get
                ' This returns the caption unchanged.
                Return LabelHeadlineCommunicationTypeSearch_1Normal_Private
            End Get
            Set(value As String)
                ' This stores the value without validation.
                LabelHeadlineCommunicationTypeSearch_1Normal_Private = value
            End Set
        End Property
        ''' <summary>
        ''' Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kommunikations-Type' an.
        ''' </summary>
        <Category("LabelHeadline"),
         Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kommunikations-Type' an.")>
        Overridable Property LabelHeadlineCommunicationTypeSearch_3ToolTipNormal() As String
            Get
                ' This returns the stored tooltip.
                Return LabelHeadlineCommunicationTypeSearch_3ToolTipNormal_Private
            End Get
            Set(value As String)
                ' This is stored independently of the caption; Nothing is accepted.
                LabelHeadlineCommunicationTypeSearch_3ToolTipNormal_Private = value
            End Set
        End Property
#End Region

#End Region


End Class
