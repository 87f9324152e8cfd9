Imports System.ComponentModel


Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main_Agreement"

#Region "InternetInfo"

    'InternetInfo - Internet-IP-Adresse
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - IP-Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_IP As Text
        Get
            ' Because of DesignerSerializationVisibility.Content, the designer serializes the
            ' members of the Text object returned here rather than assigning a new object through
            ' the setter. Whatever this getter returns is what gets written out and read back.
            Return _lbl_Main_Agreement_InternetInfo_IP
        End Get
        Set(ByVal value As Text)
            ' A Nothing value is ignored and the previous caption stays in place, so a loader or
            ' property editor that passes Nothing cannot clear this label. The first sixteen
            ' properties, from the IP caption through the template caption, all share this guard.
            If Not value Is Nothing Then
                ' Only the reference is stored, so later changes made through the same Text object
                ' also show up in this caption.
                _lbl_Main_Agreement_InternetInfo_IP = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Mail-Server
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Mail-Server' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_MailServer As Text
        Get
            ' The getter hands back the stored object itself, so a caller that changes the
            ' returned Text changes this caption, and any other property holding the same object,
            ' without going through the setter.
            Return _lbl_Main_Agreement_InternetInfo_MailServer
        End Get
        Set(ByVal value As Text)
            ' Worked case: assign Text object A, then assign Nothing. The test fails on the second
            ' call, so the getter still returns A. Only a different Text object that is not
            ' Nothing can replace A.
            If Not value Is Nothing Then
                ' Assigning the object that is already stored writes the same reference back.
                ' Loading the same value repeatedly therefore leaves the caption unchanged.
                _lbl_Main_Agreement_InternetInfo_MailServer = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Passwort
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Passwort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_Password As Text
        Get
            ' An override in a derived class replaces both accessors, so the Nothing guard in this
            ' setter only holds while the property is not overridden.
            Return _lbl_Main_Agreement_InternetInfo_Password
        End Get
        Set(ByVal value As Text)
            ' The getter only returns the field and creates no default. Before the first
            ' assignment that is not Nothing, it yields whatever the backing field holds.
            If Not value Is Nothing Then
                ' Despite the name, this property holds a label caption of type Text, like its
                ' neighbours. The setter accepts any Text that is not Nothing and checks nothing
                ' about its content.
                _lbl_Main_Agreement_InternetInfo_Password = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Denic-Firma
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Firma (für Denic-Eintrag)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DenicCompany As Text
        Get
            ' The eight Denic captions, from DenicCompany through DenicEMail, each keep their own
            ' backing field, so each can be read and replaced without touching the others.
            Return _lbl_Main_Agreement_InternetInfo_DenicCompany
        End Get
        Set(ByVal value As Text)
            ' Once a Text that is not Nothing has been stored, this setter can never make the
            ' caption Nothing again. Code inside the class can still write the backing field
            ' directly.
            If Not value Is Nothing Then
                ' No event is raised when the caption changes. A form already showing the old
                ' caption is not told about the new one by this property.
                _lbl_Main_Agreement_InternetInfo_DenicCompany = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Denic-Name
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Name / Vorname (für Denic-Eintrag)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DenicName As Text
        Get
            ' Reading the property has no side effects, so a property grid or serializer can call
            ' the getter any number of times without changing any state.
            Return _lbl_Main_Agreement_InternetInfo_DenicName
        End Get
        Set(ByVal value As Text)
            ' The test looks only at the reference. A Text object passes whatever it contains, and
            ' it then replaces the previous caption.
            If Not value Is Nothing Then
                _lbl_Main_Agreement_InternetInfo_DenicName = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Denic-Land
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Land (für Denic-Eintrag)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DenicState As Text
        Get
            ' The name DenicState is what designer-generated code refers to. The Description
            ' attribute only changes the help text shown beside the property, and renaming the
            ' property breaks existing generated code that uses the old name.
            Return _lbl_Main_Agreement_InternetInfo_DenicState
        End Get
        Set(ByVal value As Text)
            ' If this guard is removed, only this caption starts accepting Nothing. Readers of
            ' this one property would then need a Nothing check, while the other guarded captions
            ' would still keep their last value.
            If Not value Is Nothing Then
                _lbl_Main_Agreement_InternetInfo_DenicState = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Denic-PLZ / Ort
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - PLZ / Ort (für Denic-Eintrag)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DenicPostcodeCity As Text
        Get
            ' Because the property is Overridable, a derived class can return a different Text
            ' here. Callers that hold the object through the base-class type still receive the
            ' derived result.
            Return _lbl_Main_Agreement_InternetInfo_DenicPostcodeCity
        End Get
        Set(ByVal value As Text)
            If Not value Is Nothing Then
                ' The write is a single reference assignment with no lock. Concurrent writers
                ' simply leave whichever reference was written last.
                _lbl_Main_Agreement_InternetInfo_DenicPostcodeCity = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Denic-Straße
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Straße / Nr. / Zusatz / Ort (für Denic-Eintrag)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DenicStreet As Text
        Get
            ' The Category attribute only decides where the property is listed in a property grid.
            ' It has no effect on how the value is stored or returned.
            Return _lbl_Main_Agreement_InternetInfo_DenicStreet
        End Get
        Set(ByVal value As Text)
            If Not value Is Nothing Then
                ' Street, postcode/city and state are separate captions. Each setter replaces only
                ' its own field, so setting one never fills in the others.
                _lbl_Main_Agreement_InternetInfo_DenicStreet = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Denic-Telefon
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Telefon (für Denic-Eintrag)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DenicPhone As Text
        Get
            ' Worked case: assign one Text object T to both DenicPhone and DenicFax. Both getters
            ' then return T, so an edit made through either one shows up in both captions.
            Return _lbl_Main_Agreement_InternetInfo_DenicPhone
        End Get
        Set(ByVal value As Text)
            If Not value Is Nothing Then
                _lbl_Main_Agreement_InternetInfo_DenicPhone = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Denic-Fax
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Telefax (für Denic-Eintrag)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DenicFax As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DenicFax
        End Get
        Set(ByVal value As Text)
            If Not value Is Nothing Then
                ' Like its Denic neighbours, this setter keeps the old caption when given Nothing,
                ' so an object built up by several partial assignments keeps whatever was set
                ' last.
                _lbl_Main_Agreement_InternetInfo_DenicFax = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Denic-E-Mail
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - E-Mail (für Denic-Eintrag)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DenicEMail As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DenicEMail
        End Get
        Set(ByVal value As Text)
            If Not value Is Nothing Then
                _lbl_Main_Agreement_InternetInfo_DenicEMail = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Verlinkt im JDV
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Domain verlinkt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainLink As Text
        Get
            ' DomainLink and DomainLinkName are two distinct captions with two distinct fields.
            ' Assigning to DomainLink never updates DomainLinkName.
            Return _lbl_Main_Agreement_InternetInfo_DomainLink
        End Get
        Set(ByVal value As Text)
            If Not value Is Nothing Then
                _lbl_Main_Agreement_InternetInfo_DomainLink = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-Verlinkt mit Domain
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Verlinkt mit Domain' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainLinkName As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainLinkName
        End Get
        Set(ByVal value As Text)
            If Not value Is Nothing Then
                ' Assigning Nothing here is a silent no-op. The caller gets no exception or return
                ' value, so it cannot tell from the call that nothing changed.
                _lbl_Main_Agreement_InternetInfo_DomainLinkName = value
            End If
        End Set
    End Property

    'InternetInfo - Internet erstellt by
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Erstellung durch' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_ConstructedBy As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_ConstructedBy
        End Get
        Set(ByVal value As Text)
            If Not value Is Nothing Then
                ' Overriding only this property in a derived class has no effect on the guard of
                ' any other caption. Each property carries its own copy of the check.
                _lbl_Main_Agreement_InternetInfo_ConstructedBy = value
            End If
        End Set
    End Property

    'InternetInfo - Internet Notiz
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Notiz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainInfo As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainInfo
        End Get
        Set(ByVal value As Text)
            If Not value Is Nothing Then
                ' The property is named DomainInfo, although its comment and Description call it a
                ' note. Designer code and callers use the property name.
                _lbl_Main_Agreement_InternetInfo_DomainInfo = value
            End If
        End Set
    End Property

    'InternetInfo - Internet Vorlage
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Vorlage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_Template As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_Template
        End Get
        Set(ByVal value As Text)
            If Not value Is Nothing Then
                ' Template is handled exactly like the fifteen guarded captions before it. It is
                ' stored only when the value is not Nothing.
                _lbl_Main_Agreement_InternetInfo_Template = value
            End If
        End Set
    End Property

    'InternetInfo - Internet-FTP-Passwort
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - FTP-Passwort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_FtpPassword As Text
        Get
            ' An override in a derived class replaces both accessors, so the assign-anything
            ' behaviour of this setter only holds while the property is not overridden.
            Return _lbl_Main_Agreement_InternetInfo_FtpPassword
        End Get
        Set(ByVal value As Text)
            ' Unlike the properties above, this setter has no Nothing check. Assigning Nothing
            ' replaces the caption, and the getter then returns Nothing. Every setter from here to
            ' the end of the region behaves this way, so code reading these captions has to allow
            ' for Nothing.
            _lbl_Main_Agreement_InternetInfo_FtpPassword = value
        End Set
    End Property

    'InternetInfo - Internet-Benutzername
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - FTP-Benutzername' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_FtpUserName As Text
        Get
            ' Worked case: assign Text A, then Nothing. Unlike the guarded captions, the second
            ' call overwrites A, and the getter returns Nothing until another Text is assigned.
            Return _lbl_Main_Agreement_InternetInfo_FtpUserName
        End Get
        Set(ByVal value As Text)
            ' Whatever is passed in, including the Text already stored, is written straight to the
            ' field. No check, copy or event happens in this setter.
            _lbl_Main_Agreement_InternetInfo_FtpUserName = value
        End Set
    End Property

    'InternetInfo - Internet-Servermanager ignorieren
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - vom Server-Manager ignorieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_ServermanagerIgnore As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_ServermanagerIgnore
        End Get
        Set(ByVal value As Text)
            ' Passing Nothing here blanks this caption, while the same call on one of the guarded
            ' captions above keeps the old text. Code that clears captions by assigning Nothing
            ' therefore behaves differently across this region.
            _lbl_Main_Agreement_InternetInfo_ServermanagerIgnore = value
        End Set
    End Property

    'InternetInfo - Internet-Domain Neu beantragen
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Neu beantragen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainNew As Text
        Get
            ' The new-registration group starts here. It holds the request caption, the status
            ' information, the completion date, the repeat request and three status texts:
            ' successful, unsuccessful and in progress. The KK group below follows the same
            ' layout.
            Return _lbl_Main_Agreement_InternetInfo_DomainNew
        End Get
        Set(ByVal value As Text)
            ' Code that clears this caption by assigning Nothing works here. The same code has no
            ' effect on the guarded captions earlier in the file.
            _lbl_Main_Agreement_InternetInfo_DomainNew = value
        End Set
    End Property

    'InternetInfo - Internet-Domain Neu beantragen - Information (Status)
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Neu beantragen - Information (Status)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainNewInfo As Text
        Get
            ' The Info, EndDate and Repeat suffixes recur in the KK and deletion groups, and Info
            ' and EndDate also recur in the external KK group. Each occurrence has its own field,
            ' so the groups never share a caption.
            Return _lbl_Main_Agreement_InternetInfo_DomainNewInfo
        End Get
        Set(ByVal value As Text)
            _lbl_Main_Agreement_InternetInfo_DomainNewInfo = value
        End Set
    End Property

    'InternetInfo - Internet-Domain Neu beantragen - Abschluss (Datum)
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Neu beantragen - Abschluss (Datum)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainNewEndDate As Text
        Get
            ' Only the label caption for the completion date is held here. No date value is
            ' stored, parsed or checked by this property.
            Return _lbl_Main_Agreement_InternetInfo_DomainNewEndDate
        End Get
        Set(ByVal value As Text)
            _lbl_Main_Agreement_InternetInfo_DomainNewEndDate = value
        End Set
    End Property

    'InternetInfo - Internet-Domain erneut Neu beantragen
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain erneut Neu beantragen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainNewRepeat As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainNewRepeat
        End Get
        Set(ByVal value As Text)
            ' The repeat caption is independent of the request caption above. Assigning one leaves
            ' the other as it was, even though both label the same new-registration process.
            _lbl_Main_Agreement_InternetInfo_DomainNewRepeat = value
        End Set
    End Property

    'InternetInfo - Internet - Domain Neu beantragen - Status erfolgreich
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Neu beantragen - Status erfolgreich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainNew_Status_Successful As Text
        Get
            ' The three status captions in this group are separate Text objects. Changing the
            ' successful caption leaves the unsuccessful and in-progress captions unchanged.
            Return _lbl_Main_Agreement_InternetInfo_DomainNew_Status_Successful
        End Get
        Set(ByVal value As Text)
            _lbl_Main_Agreement_InternetInfo_DomainNew_Status_Successful = value
        End Set
    End Property

    'InternetInfo - Internet - Domain Neu beantragen - Status erfolglos
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Neu beantragen - Status erfolglos' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainNew_Status_Unsuccessful As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainNew_Status_Unsuccessful
        End Get
        Set(ByVal value As Text)
            ' A Nothing assignment clears only this status caption. The successful and in-progress
            ' captions keep their current objects.
            _lbl_Main_Agreement_InternetInfo_DomainNew_Status_Unsuccessful = value
        End Set
    End Property

    'InternetInfo - Internet - Domain Neu beantragen - Status in Arbeit
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Neu beantragen - Status in Arbeit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainNew_Status_Working As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainNew_Status_Working
        End Get
        Set(ByVal value As Text)
            ' Working is the third status caption of the new-registration group. Like every setter
            ' in this part of the region, it accepts Nothing, and it leaves both other status
            ' captions untouched.
            _lbl_Main_Agreement_InternetInfo_DomainNew_Status_Working = value
        End Set
    End Property

    'InternetInfo - Internet-Domain KK-Antrag
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain KK-Antrag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainKK As Text
        Get
            ' The KK request group starts here. It mirrors the new-registration group and adds an
            ' auth-code caption after the request caption.
            Return _lbl_Main_Agreement_InternetInfo_DomainKK
        End Get
        Set(ByVal value As Text)
            ' The KK request caption is stored without a Nothing check, so an override or caller
            ' that passes Nothing leaves the getter returning Nothing.
            _lbl_Main_Agreement_InternetInfo_DomainKK = value
        End Set
    End Property

    'InternetInfo - Internet-Domain KK-Antrag Authcode
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain KK-Antrag Authcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainKKAuthCode As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainKKAuthCode
        End Get
        Set(ByVal value As Text)
            ' An auth-code property exists only in the KK and external KK groups. Neither the
            ' new-registration group nor the deletion group has one.
            _lbl_Main_Agreement_InternetInfo_DomainKKAuthCode = value
        End Set
    End Property

    'InternetInfo - Internet-Domain KK-Antrag Information (Status)
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain KK-Antrag Information (Status)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainKKInfo As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainKKInfo
        End Get
        Set(ByVal value As Text)
            ' DomainKKInfo and DomainNewInfo are separate properties. Changing the
            ' status-information caption of one process does not relabel the other.
            _lbl_Main_Agreement_InternetInfo_DomainKKInfo = value
        End Set
    End Property

    'InternetInfo - Internet-Domain KK-Antrag Abschluss (Datum)
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain KK-Antrag Abschluss (Datum)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainKKEndDate As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainKKEndDate
        End Get
        Set(ByVal value As Text)
            ' The KK completion-date caption is a Text like every other caption here. The property
            ' carries no date logic of its own.
            _lbl_Main_Agreement_InternetInfo_DomainKKEndDate = value
        End Set
    End Property

    'InternetInfo - Internet-Domain erneut KK-Antrag beantragen
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain erneut KK-Antrag beantragen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainKKRepeat As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainKKRepeat
        End Get
        Set(ByVal value As Text)
            ' The repeat caption for KK requests is stored as given, so Nothing replaces it, just
            ' as it does for the new-registration repeat caption.
            _lbl_Main_Agreement_InternetInfo_DomainKKRepeat = value
        End Set
    End Property

    'InternetInfo - Internet - Domain KK-Antrag - Status erfolgreich
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain KK-Antrag - Status erfolgreich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainKK_Status_Successful As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainKK_Status_Successful
        End Get
        Set(ByVal value As Text)
            ' The successful KK status caption is independent of the successful new-registration
            ' status caption. Each has its own field, even though their Description texts differ
            ' only in the process named.
            _lbl_Main_Agreement_InternetInfo_DomainKK_Status_Successful = value
        End Set
    End Property

    'InternetInfo - Internet - Domain KK-Antrag - Status erfolglos
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain KK-Antrag - Status erfolglos' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainKK_Status_Unsuccessful As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainKK_Status_Unsuccessful
        End Get
        Set(ByVal value As Text)
            ' Worked case: assign Text U to both DomainKK_Status_Unsuccessful and
            ' DomainNew_Status_Unsuccessful. Both getters then return U, so one edit relabels both
            ' processes.
            _lbl_Main_Agreement_InternetInfo_DomainKK_Status_Unsuccessful = value
        End Set
    End Property

    'InternetInfo - Internet - Domain KK-Antrag - Status in Arbeit
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain KK-Antrag - Status in Arbeit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainKK_Status_Working As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainKK_Status_Working
        End Get
        Set(ByVal value As Text)
            ' This is the last property of the KK group. Code that walks the KK status captions
            ' finds three here, the same as in the new-registration group.
            _lbl_Main_Agreement_InternetInfo_DomainKK_Status_Working = value
        End Set
    End Property


    'InternetInfo - Internet-Domain Fremd KK-Antrag
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Fremd KK-Antrag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainExternalKK As Text
        Get
            ' The external KK group has only request, auth code, status information and completion
            ' date. It has no repeat caption and no status texts.
            Return _lbl_Main_Agreement_InternetInfo_DomainExternalKK
        End Get
        Set(ByVal value As Text)
            ' The external KK request caption is stored without a Nothing check, like every setter
            ' after the FTP password caption.
            _lbl_Main_Agreement_InternetInfo_DomainExternalKK = value
        End Set
    End Property

    'InternetInfo - Internet-Domain Fremd KK-Antrag Authcode
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Fremd KK-Antrag Authcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainExternalKKAuthCode As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainExternalKKAuthCode
        End Get
        Set(ByVal value As Text)
            ' DomainExternalKKAuthCode and DomainKKAuthCode are separate captions with separate
            ' fields. Setting one leaves the other as it was.
            _lbl_Main_Agreement_InternetInfo_DomainExternalKKAuthCode = value
        End Set
    End Property

    'InternetInfo - Internet-Domain Fremd KK-Antrag Information (Status)
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Fremd KK-Antrag Information (Status)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainExternalKKInfo As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainExternalKKInfo
        End Get
        Set(ByVal value As Text)
            ' The external KK status-information caption is the only status-related property of
            ' this group. No Successful, Unsuccessful or Working captions exist for it.
            _lbl_Main_Agreement_InternetInfo_DomainExternalKKInfo = value
        End Set
    End Property

    'InternetInfo - Internet-Domain Fremd KK-Antrag Abschluss (Datum)
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Fremd KK-Antrag Abschluss (Datum)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainExternalKKEndDate As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainExternalKKEndDate
        End Get
        Set(ByVal value As Text)
            ' EndDate closes the external KK group. Like the other EndDate captions, it labels a
            ' date field without storing any date.
            _lbl_Main_Agreement_InternetInfo_DomainExternalKKEndDate = value
        End Set
    End Property


    'InternetInfo - Internet-Domain löschen beantragen
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Löschung beantragen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainDelete As Text
        Get
            ' The deletion group has request, status information, completion date and repeat
            ' captions, but only the successful status text.
            Return _lbl_Main_Agreement_InternetInfo_DomainDelete
        End Get
        Set(ByVal value As Text)
            ' The deletion request caption accepts Nothing, so a caller that assigns Nothing here
            ' gets Nothing back from the getter.
            _lbl_Main_Agreement_InternetInfo_DomainDelete = value
        End Set
    End Property

    'InternetInfo - Internet-Domain löschen beantragen - Information (Status)
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Löschung beantragen - Information (Status)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainDeleteInfo As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainDeleteInfo
        End Get
        Set(ByVal value As Text)
            ' The naming matches the other groups: DomainDeleteInfo, DomainDeleteEndDate and
            ' DomainDeleteRepeat follow the same suffix order as the new-registration and KK
            ' groups.
            _lbl_Main_Agreement_InternetInfo_DomainDeleteInfo = value
        End Set
    End Property

    'InternetInfo - Internet-Domain löschen beantragen - Abschluss (Datum)
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Löschung beantragen - Abschluss (Datum)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainDeleteEndDate As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainDeleteEndDate
        End Get
        Set(ByVal value As Text)
            ' Only the completion-date label is held here. Storing the actual completion date is
            ' outside this property.
            _lbl_Main_Agreement_InternetInfo_DomainDeleteEndDate = value
        End Set
    End Property

    'InternetInfo - Internet-Domain erneut löschen beantragen
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain erneut Löschung beantragen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainDeleteRepeat As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_DomainDeleteRepeat
        End Get
        Set(ByVal value As Text)
            ' The repeat-deletion caption is independent of DomainDelete itself. Each is assigned
            ' and read through its own property.
            _lbl_Main_Agreement_InternetInfo_DomainDeleteRepeat = value
        End Set
    End Property

    'InternetInfo - Internet - Domain Lösch-Antrag - Status erfolgreich
    <Category("Main_Agreement")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Lösch-Antrag - Status erfolgreich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainDelete_Status_Successful As Text
        Get
            ' This is the last caption in the region. Every property in this file uses the same
            ' Main_Agreement category, so all of them appear together in the property designer.
            Return _lbl_Main_Agreement_InternetInfo_DomainDelete_Status_Successful
        End Get
        Set(ByVal value As Text)
            ' Assigning Nothing here leaves the deletion group without any status text.
            ' Unsuccessful and in-progress captions do not exist for this group to fall back on.
            _lbl_Main_Agreement_InternetInfo_DomainDelete_Status_Successful = value
        End Set
    End Property

#End Region


#End Region

End Class
