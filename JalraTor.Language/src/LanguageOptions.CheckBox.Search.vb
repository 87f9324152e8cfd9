Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Controls"

#Region "CheckBox"

#Region "CheckBox in Search"

    ''' <summary>
    ''' This property carries no Implements clause, so it is not a member of iLanguage_KanBan even
    ''' though the class implements that interface; callers reach it only by its own name on
    ''' LanguageOptions or a derived class. No DisplayName attribute is given, so the property
    ''' editor lists the raw property name under the "CheckBox" category and shows the Description
    ''' text in its help pane. Renaming the property therefore changes what the editor displays.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Bezeichnung 3' an.")>
    Public Overridable Property CheckBoxSearchCompany3_3ToolTipNormal As String
        Get
            ' The getter returns the backing field unchanged and substitutes no default text. A
            ' tooltip that was never set comes back as Nothing, and an empty string stays empty,
            ' so any caller that assigns this to a control has to cope with both.
            Return CheckBoxSearchCompany3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The setter stores the value exactly as given, with no trimming, no length limit and
            ' no Nothing check. It raises no change event, so a control already showing the old
            ' tooltip keeps it until the property is read again.
            CheckBoxSearchCompany3_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Ort" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Ort' an.")>
    Public Overridable Property CheckBoxSearchCity_1Normal As String
        Get
            ' Properties ending in _1Normal hold the caption and their partners ending in
            ' _3ToolTipNormal hold the tooltip for the same check box. Each has its own backing
            ' field, so setting one never changes the other, and both must be filled for a fully
            ' translated check box.
            Return CheckBoxSearchCity_1Normal_Private
        End Get
        Set(value As String)
            ' Being Overridable, a derived language class can replace these accessors. Visual
            ' Basic requires an overriding property to keep both Get and Set. An override that
            ' does not call MyBase reads and writes its own storage and leaves this backing field
            ' untouched, so code that touches the field directly would see a different value than
            ' callers of the property.
            CheckBoxSearchCity_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Ort" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Ort' an.")>
    Public Overridable Property CheckBoxSearchCity_3ToolTipNormal As String
        Get
            Return CheckBoxSearchCity_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Assigning a string is a single reference write, so a reader on another thread sees
            ' either the old text or the new one, never a mix. Nothing here orders several
            ' assignments against each other, so a reader can still see a new caption next to an
            ' old tooltip.
            CheckBoxSearchCity_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Strasse" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Strasse' an.")>
    Public Overridable Property CheckBoxSearchStreet_1Normal As String
        Get
            Return CheckBoxSearchStreet_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchStreet_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Strasse" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Strasse' an.")>
    Public Overridable Property CheckBoxSearchStreet_3ToolTipNormal As String
        Get
            Return CheckBoxSearchStreet_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchStreet_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach PLZ" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach PLZ' an.")>
    Public Overridable Property CheckBoxSearchPostcode_1Normal As String
        Get
            Return CheckBoxSearchPostcode_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchPostcode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach PLZ" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach PLZ' an.")>
    Public Overridable Property CheckBoxSearchPostcode_3ToolTipNormal As String
        Get
            Return CheckBoxSearchPostcode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchPostcode_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Ortsteil" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Ortsteil' an.")>
    Public Overridable Property CheckBoxSearchDistrict_1Normal As String
        Get
            Return CheckBoxSearchDistrict_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchDistrict_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Ortsteil" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Ortsteil' an.")>
    Public Overridable Property CheckBoxSearchDistrict_3ToolTipNormal As String
        Get
            Return CheckBoxSearchDistrict_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchDistrict_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Erreichbarkeit" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Erreichbarkeit' an.")>
    Public Overridable Property CheckBoxSearchAvialability_1Normal As String
        Get
            Return CheckBoxSearchAvialability_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchAvialability_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Erreichbarkeit" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Erreichbarkeit' an.")>
    Public Overridable Property CheckBoxSearchAvialability_3ToolTipNormal As String
        Get
            Return CheckBoxSearchAvialability_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchAvialability_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Suche - Filter - Adress-GLN' ein.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung der Checkbox für 'Suche - Filter - Adress-GLN' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Search_Filter_AddressGLN() As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Kommunikations-Beschreibung" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Kommunikations-Beschreibung' an.")>
    Public Overridable Property CheckBoxSearchCommunicationDescription_1Normal As String
        Get
            ' The getter passes the backing field through unchanged, so Nothing is returned when
            ' no caption has been assigned.
            Return CheckBoxSearchCommunicationDescription_1Normal_Private
        End Get
        Set(value As String)
            ' The setter stores the value as given, without validation or a change notification.
            CheckBoxSearchCommunicationDescription_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Kommunikations-Beschreibung" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Kommunikations-Beschreibung' an.")>
    Public Overridable Property CheckBoxSearchCommunicationDescription_3ToolTipNormal As String
        Get
            ' The getter returns the stored tooltip unchanged, and Nothing if it was never set.
            Return CheckBoxSearchCommunicationDescription_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The stored tooltip is replaced outright. The previous text is not kept anywhere.
            CheckBoxSearchCommunicationDescription_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Kommunikations-Anschluss" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Kommunikations-Anschluss' an.")>
    Public Overridable Property CheckBoxSearchCommunicationHookup_1Normal As String
        Get
            Return CheckBoxSearchCommunicationHookup_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchCommunicationHookup_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Kommunikations-Anschluss" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Kommunikations-Anschluss' an.")>
    Public Overridable Property CheckBoxSearchCommunicationHookup_3ToolTipNormal As String
        Get
            Return CheckBoxSearchCommunicationHookup_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchCommunicationHookup_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Wiedervorlage" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Wiedervorlage' an.")>
    Public Overridable Property CheckBoxSearchReminderDateTime_1Normal As String
        Get
            Return CheckBoxSearchReminderDateTime_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchReminderDateTime_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Wiedervorlage" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Wiedervorlage' an.")>
    Public Overridable Property CheckBoxSearchReminderDateTime_3ToolTipNormal As String
        Get
            Return CheckBoxSearchReminderDateTime_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchReminderDateTime_3ToolTipNormal_Private = value
        End Set
    End Property


#End Region

#Region "CheckBox in Verkettung"


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Verkettung als Kunde" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Verkettung als Kunde' an.")>
    Public Overridable Property CheckBoxAddressLinkingCustomer_1Normal As String
        Get
            ' The #Region grouping exists only in source. In the property editor every caption in
            ' this file shares the one "CheckBox" category, so these linking captions are sorted
            ' alphabetically among the search captions rather than kept together. A separate group
            ' in the editor would need a different Category value.
            Return CheckBoxAddressLinkingCustomer_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingCustomer_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Verkettung als Kunde" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Verkettung als Kunde' an.")>
    Public Overridable Property CheckBoxAddressLinkingCustomer_3ToolTipNormal As String
        Get
            ' The getter returns the stored tooltip unchanged, with no fallback to the caption
            ' when it is empty.
            Return CheckBoxAddressLinkingCustomer_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The setter stores the value as given. An empty string gives the check box an empty
            ' tooltip rather than restoring any default.
            CheckBoxAddressLinkingCustomer_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Verkettung als Lieferant" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Verkettung als Lieferant' an.")>
    Public Overridable Property CheckBoxAddressLinkingDistributor_1Normal As String
        Get
            Return CheckBoxAddressLinkingDistributor_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingDistributor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Verkettung als Lieferant" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Verkettung als Lieferant' an.")>
    Public Overridable Property CheckBoxAddressLinkingDistributor_3ToolTipNormal As String
        Get
            Return CheckBoxAddressLinkingDistributor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingDistributor_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Verkettung als Vertreter" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Verkettung als Vertreter' an.")>
    Public Overridable Property CheckBoxAddressLinkingAgent_1Normal As String
        Get
            Return CheckBoxAddressLinkingAgent_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingAgent_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Verkettung als Vertreter" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Verkettung als Vertreter' an.")>
    Public Overridable Property CheckBoxAddressLinkingAgent_3ToolTipNormal As String
        Get
            Return CheckBoxAddressLinkingAgent_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingAgent_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Verkettung als Verband" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Verkettung als Verband' an.")>
    Public Overridable Property CheckBoxAddressLinkingAssociation_1Normal As String
        Get
            Return CheckBoxAddressLinkingAssociation_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingAssociation_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Verkettung als Verband" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Verkettung als Verband' an.")>
    Public Overridable Property CheckBoxAddressLinkingAssociation_3ToolTipNormal As String
        Get
            Return CheckBoxAddressLinkingAssociation_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingAssociation_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Verkettung als Mitarbeiter" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Verkettung als Mitarbeiter' an.")>
    Public Overridable Property CheckBoxAddressLinkingUser_1Normal As String
        Get
            Return CheckBoxAddressLinkingUser_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingUser_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Verkettung als Mitarbeiter" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Verkettung als Mitarbeiter' an.")>
    Public Overridable Property CheckBoxAddressLinkingUser_3ToolTipNormal As String
        Get
            Return CheckBoxAddressLinkingUser_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingUser_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Verkettung als Hersteller" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Verkettung als Hersteller' an.")>
    Public Overridable Property CheckBoxAddressLinkingProducer_1Normal As String
        Get
            Return CheckBoxAddressLinkingProducer_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingProducer_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Verkettung als Hersteller" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Verkettung als Hersteller' an.")>
    Public Overridable Property CheckBoxAddressLinkingProducer_3ToolTipNormal As String
        Get
            Return CheckBoxAddressLinkingProducer_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingProducer_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Verkettung als Object" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Verkettung als Object' an.")>
    Public Overridable Property CheckBoxAddressLinkingObject_1Normal As String
        Get
            Return CheckBoxAddressLinkingObject_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingObject_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Verkettung als Object" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Verkettung als Object' an.")>
    Public Overridable Property CheckBoxAddressLinkingObject_3ToolTipNormal As String
        Get
            Return CheckBoxAddressLinkingObject_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxAddressLinkingObject_3ToolTipNormal_Private = value
        End Set
    End Property


#End Region

#Region "CheckBox für Ereignisse"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Wiedervorlage-Eintrag bei verkettetem Ereignis entfernen" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Wiedervorlage-Eintrag bei verkettetem Ereignis entfernen' an.")>
    Public Overridable Property CheckBoxEventLinkingReminderDelete_1Normal As String
        Get
            ' Same pattern as above, in the same "CheckBox" category as every other entry. The
            ' caption and tooltip are stored independently, with no check that both are set.
            Return CheckBoxEventLinkingReminderDelete_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxEventLinkingReminderDelete_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Wiedervorlage-Eintrag bei verkettetem Ereignis entfernen" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Wiedervorlage-Eintrag bei verkettetem Ereignis entfernen' an.")>
    Public Overridable Property CheckBoxEventLinkingReminderDelete_3ToolTipNormal As String
        Get
            ' The getter returns the tooltip unchanged, and Nothing if no value was ever assigned.
            Return CheckBoxEventLinkingReminderDelete_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The setter stores the value as given, with no trimming or Nothing check.
            CheckBoxEventLinkingReminderDelete_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "CheckBox für Artikel"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Id" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Id' an.")>
    Public Overridable Property CheckBoxSearchArticleIdKey_1Normal As String
        Get
            ' The article captions start here and sit in the same "CheckBox" category as the
            ' address search captions. In the editor they appear mixed in by name, not as a block.
            Return CheckBoxSearchArticleIdKey_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleIdKey_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Id" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Id' an.")>
    Public Overridable Property CheckBoxSearchArticleIdKey_3ToolTipNormal As String
        Get
            Return CheckBoxSearchArticleIdKey_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleIdKey_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Seriennummer" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Seriennummer' an.")>
    Public Overridable Property CheckBoxSearchArticleSerialNumber_1Normal As String
        Get
            Return CheckBoxSearchArticleSerialNumber_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleSerialNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Seriennummer" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Seriennummer' an.")>
    Public Overridable Property CheckBoxSearchArticleSerialNumber_3ToolTipNormal As String
        Get
            Return CheckBoxSearchArticleSerialNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleSerialNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Bezeichnung 1" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Bezeichnung 1' an.")>
    Public Overridable Property CheckBoxSearchArticleDescription1_1Normal As String
        Get
            Return CheckBoxSearchArticleDescription1_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleDescription1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Bezeichnung 1" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Bezeichnung 1' an.")>
    Public Overridable Property CheckBoxSearchArticleDescription1_3ToolTipNormal As String
        Get
            Return CheckBoxSearchArticleDescription1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleDescription1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Bezeichnung 2" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Bezeichnung 2' an.")>
    Public Overridable Property CheckBoxSearchArticleDescription2_1Normal As String
        Get
            Return CheckBoxSearchArticleDescription2_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleDescription2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Bezeichnung 2" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Bezeichnung 2' an.")>
    Public Overridable Property CheckBoxSearchArticleDescription2_3ToolTipNormal As String
        Get
            Return CheckBoxSearchArticleDescription2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleDescription2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Bezeichnung 3" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Bezeichnung 3' an.")>
    Public Overridable Property CheckBoxSearchArticleDescription3_1Normal As String
        Get
            Return CheckBoxSearchArticleDescription3_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleDescription3_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Bezeichnung 3" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Bezeichnung 3' an.")>
    Public Overridable Property CheckBoxSearchArticleDescription3_3ToolTipNormal As String
        Get
            Return CheckBoxSearchArticleDescription3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleDescription3_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Bezeichnung 4" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Bezeichnung 4' an.")>
    Public Overridable Property CheckBoxSearchArticleDescription4_1Normal As String
        Get
            Return CheckBoxSearchArticleDescription4_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleDescription4_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Bezeichnung 4" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Bezeichnung 4' an.")>
    Public Overridable Property CheckBoxSearchArticleDescription4_3ToolTipNormal As String
        Get
            Return CheckBoxSearchArticleDescription4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleDescription4_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Bezeichnung 5" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Bezeichnung 5' an.")>
    Public Overridable Property CheckBoxSearchArticleDescription5_1Normal As String
        Get
            Return CheckBoxSearchArticleDescription5_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleDescription5_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Bezeichnung 5" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Bezeichnung 5' an.")>
    Public Overridable Property CheckBoxSearchArticleDescription5_3ToolTipNormal As String
        Get
            Return CheckBoxSearchArticleDescription5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleDescription5_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Nummer" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Nummer' an.")>
    Public Overridable Property CheckBoxSearchArticleNumber_1Normal As String
        Get
            Return CheckBoxSearchArticleNumber_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Nummer" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Nummer' an.")>
    Public Overridable Property CheckBoxSearchArticleNumber_3ToolTipNormal As String
        Get
            Return CheckBoxSearchArticleNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleNumber_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Artikel - Lieferant Artikel-Nummer" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel - Lieferant Artikel-Nummer' an.")>
    Public Overridable Property CheckBoxSearchDistributorArticleNumber_1Normal As String
        Get
            Return CheckBoxSearchDistributorArticleNumber_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchDistributorArticleNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Artikel - Lieferant Artikel-Nummer" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel - Lieferant Artikel-Nummer ' an.")>
    Public Overridable Property CheckBoxSearchDistributorArticleNumber_3ToolTipNormal As String
        Get
            ' The getter returns the stored tooltip as is. The Description text above has no
            ' influence on this value; it is only what the property editor shows.
            Return CheckBoxSearchDistributorArticleNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The setter stores the value as given, with no validation.
            CheckBoxSearchDistributorArticleNumber_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Code" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Code' an.")>
    Public Overridable Property CheckBoxSearchArticleCode_1Normal As String
        Get
            Return CheckBoxSearchArticleCode_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleCode_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Artikel-Code" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Artikel-Code' an.")>
    Public Overridable Property CheckBoxSearchArticleCode_3ToolTipNormal As String
        Get
            Return CheckBoxSearchArticleCode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchArticleCode_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach EAN" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach EAN' an.")>
    Public Overridable Property CheckBoxSearchEAN_1Normal As String
        Get
            Return CheckBoxSearchEAN_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchEAN_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach EAN" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach EAN' an.")>
    Public Overridable Property CheckBoxSearchEAN_3ToolTipNormal As String
        Get
            Return CheckBoxSearchEAN_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchEAN_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "CheckBox für Firma"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Inhaber / Geschäftsführer 1" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Inhaber / Geschäftsführer 1' an.")>
    Public Overridable Property CheckBoxSearchOwner1_1Normal As String
        Get
            ' The company captions follow the same rules as the search captions: stored as given,
            ' returned as stored, and overridable per language class.
            Return CheckBoxSearchOwner1_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchOwner1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Inhaber / Geschäftsführer 1" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Inhaber / Geschäftsführer 1' an.")>
    Public Overridable Property CheckBoxSearchOwner1_3ToolTipNormal As String
        Get
            ' The getter returns the tooltip unchanged, and Nothing if it was never set.
            Return CheckBoxSearchOwner1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The setter stores the value as given, with no change notification to controls
            ' already showing it.
            CheckBoxSearchOwner1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Inhaber / Geschäftsführer 2" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Inhaber / Geschäftsführer 2' an.")>
    Public Overridable Property CheckBoxSearchOwner2_1Normal As String
        Get
            Return CheckBoxSearchOwner2_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchOwner2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Inhaber / Geschäftsführer 2" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Inhaber / Geschäftsführer 2' an.")>
    Public Overridable Property CheckBoxSearchOwner2_3ToolTipNormal As String
        Get
            Return CheckBoxSearchOwner2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchOwner2_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Register-Gericht" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Register-Gericht' an.")>
    Public Overridable Property CheckBoxSearchRegisterJustice_1Normal As String
        Get
            Return CheckBoxSearchRegisterJustice_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchRegisterJustice_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Register-Gericht" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Register-Gericht' an.")>
    Public Overridable Property CheckBoxSearchRegisterJustice_3ToolTipNormal As String
        Get
            Return CheckBoxSearchRegisterJustice_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchRegisterJustice_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suche nach Register-Nummer" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Register-Nummer' an.")>
    Public Overridable Property CheckBoxSearchRegisterNumber_1Normal As String
        Get
            Return CheckBoxSearchRegisterNumber_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchRegisterNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suche nach Register-Nummer" an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Register-Nummer' an.")>
    Public Overridable Property CheckBoxSearchRegisterNumber_3ToolTipNormal As String
        Get
            Return CheckBoxSearchRegisterNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchRegisterNumber_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Suchen nach U.St.Id.Nr." an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach U.St.Id.Nr.' an.")>
    Public Overridable Property CheckBoxSearchSalesTaxIdentificationNumber_1Normal As String
        Get
            Return CheckBoxSearchSalesTaxIdentificationNumber_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchSalesTaxIdentificationNumber_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Suchen nach U.St.Id.Nr." an.
    ''' </summary>
    <Category("CheckBox"),
     Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach U.St.Id.Nr.' an.")>
    Public Overridable Property CheckBoxSearchSalesTaxIdentificationNumber_3ToolTipNormal As String
        Get
            Return CheckBoxSearchSalesTaxIdentificationNumber_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchSalesTaxIdentificationNumber_3ToolTipNormal_Private = value
        End Set
    End Property


#End Region

#End Region

#End Region

End Class
