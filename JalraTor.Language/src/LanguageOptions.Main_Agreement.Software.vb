''' <summary>
''' Definitionen zur Mehrsprachigkeit
''' von Anwendungen und Software-Produkten
''' </summary>
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main_Agreement - public Properties"

    ''' <summary>
    ''' Label caption for the shop domain name in the agreement's internet-info section. Category
    ''' files the property under "Main_Agreement" in a PropertyGrid, and Description supplies the
    ''' help text shown there. DesignerSerializationVisibility.Content makes the Windows Forms
    ''' designer write out the members of the returned Text object rather than an assignment of the
    ''' property itself, so design-time edits are stored on the object this getter returns.
    ''' Overridable lets a derived class supply its own accessors.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Shop - Domain-Name' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_ShopDomainName As Text
        Get
            ' Hands back whatever the setter last accepted. Before any accepted assignment, it
            ' returns the backing field's initial value.
            Return _lbl_Main_Agreement_InternetInfo_ShopDomainName
        End Get
        Set(value As Text)
            ' The null guard means an assignment of Nothing is ignored. If a Text instance A is
            ' set and then Nothing is set, the getter still returns A, so this caption cannot be
            ' cleared by assigning Nothing.
            If value IsNot Nothing Then
                _lbl_Main_Agreement_InternetInfo_ShopDomainName = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop IP address field. It carries the same three attributes as the
    ''' domain-name entry, so it sits in the same designer category and is serialized by content.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Shop - IP-Adresse' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_ShopIP As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_ShopIP
        End Get
        Set(value As Text)
            ' Ignoring Nothing keeps the last non-null Text. If X is assigned and then Nothing, a
            ' read still yields X.
            If value IsNot Nothing Then
                _lbl_Main_Agreement_InternetInfo_ShopIP = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop FTP user account field, following the same guarded pattern as the two
    ''' shop captions above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Shop - FTP-Benutzerkonto' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_ShopFtpAccount As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_ShopFtpAccount
        End Get
        Set(value As Text)
            ' Same null rule as the other shop captions: a Nothing assignment leaves the field
            ' unchanged.
            If value IsNot Nothing Then
                _lbl_Main_Agreement_InternetInfo_ShopFtpAccount = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This holds only the caption of the FTP password field, as a Text object, and not any
    ''' password value. The designer persists it by content like its neighbours.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Shop - FTP-Passwort' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_ShopFtpPassword As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_ShopFtpPassword
        End Get
        Set(value As Text)
            ' Nothing is dropped rather than stored, so this getter keeps returning the last
            ' assigned Text.
            If value IsNot Nothing Then
                _lbl_Main_Agreement_InternetInfo_ShopFtpPassword = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Caption for the shop URL field. It is the last of the five internet-info shop captions whose
    ''' setters reject Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Shop - URL' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_ShopURL As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_ShopURL
        End Get
        Set(value As Text)
            ' When value is Nothing, the If body is skipped and the previous caption stays in
            ' place.
            If value IsNot Nothing Then
                _lbl_Main_Agreement_InternetInfo_ShopURL = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Caption for the sub-domain type field. From here through the software group, setters have no
    ''' null check, so their behaviour on Nothing differs from the shop entries above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Sub-Domain - Art' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_SubDomain_Type As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_SubDomain_Type
        End Get
        Set(value As Text)
            ' Stores the argument unconditionally. Assigning Nothing replaces the caption, and the
            ' getter then returns Nothing until a new Text is assigned.
            _lbl_Main_Agreement_InternetInfo_SubDomain_Type = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the sub-domain priority field, grouped with the other agreement captions in the
    ''' designer.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Sub-Domain - Priorität' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_SubDomain_Priority As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_SubDomain_Priority
        End Get
        Set(value As Text)
            ' There is no guard here, so a Nothing assignment is kept, and anything reading this
            ' caption must cope with a Nothing result.
            _lbl_Main_Agreement_InternetInfo_SubDomain_Priority = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the sub-domain TTL field. Content visibility makes the designer persist the
    ''' members of this Text object rather than emitting a replacement instance.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Sub-Domain - TTL' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_SubDomain_TTL As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_SubDomain_TTL
        End Get
        Set(value As Text)
            ' Unconditional store: setting Nothing after a Text value T leaves Nothing in the
            ' field, not T.
            _lbl_Main_Agreement_InternetInfo_SubDomain_TTL = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the sub-domain processing-mode field, the last internet-info entry in this
    ''' region.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Sub-Domain - Bearbeitung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_InternetInfo_SubDomain_WorkType As Text
        Get
            Return _lbl_Main_Agreement_InternetInfo_SubDomain_WorkType
        End Get
        Set(value As Text)
            ' As with the other sub-domain captions, any value, Nothing included, is written
            ' straight to the field.
            _lbl_Main_Agreement_InternetInfo_SubDomain_WorkType = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the software licence password field. Like the rest of the software group, it is
    ''' a plain read-write property with no validation in either accessor.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Lizenz-Passwort' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_Password As Text
        Get
            Return _lbl_Main_Agreement_Software_Password
        End Get
        Set(value As Text)
            ' Whatever is passed, Nothing included, becomes the stored caption.
            _lbl_Main_Agreement_Software_Password = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the licensed software product field.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Produkt' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_Product As Text
        Get
            ' Returns the field directly; there is no fallback text if the field holds Nothing.
            Return _lbl_Main_Agreement_Software_Product
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_Product = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the program version field, stored and returned without any formatting or checks.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Programmversion' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_ProgramVersion As Text
        Get
            Return _lbl_Main_Agreement_Software_ProgramVersion
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_ProgramVersion = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the total user count. According to its description, that count includes the main
    ''' version and excludes cash-register licences. Only the label wording lives here, and the
    ''' accessors do no counting.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Gesamtanzahl der Software-Benutzer incl. Hauptversion ohne Kassenlizenzen' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_CountUser As Text
        Get
            ' Plain read of the backing field; the wording the user sees depends entirely on the
            ' Text assigned to it.
            Return _lbl_Main_Agreement_Software_CountUser
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_CountUser = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the count of external licences, the second of four user-count captions that
    ''' follow one another here.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Anzahl der externen Lizenzen' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_CountUserExtern As Text
        Get
            Return _lbl_Main_Agreement_Software_CountUserExtern
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_CountUserExtern = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the mobile licence count, the third user-count caption.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Anzahl der Mobimobilen Lizenzen' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_CountUserMobile As Text
        Get
            Return _lbl_Main_Agreement_Software_CountUserMobile
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_CountUserMobile = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the cash-register licence count, which the total-user caption above explicitly
    ''' leaves out of its total.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Anzahl der Kassen-Lizenzen' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_CountUserCash As Text
        Get
            Return _lbl_Main_Agreement_Software_CountUserCash
        End Get
        Set(value As Text)
            ' Unchecked assignment, as in every software-group setter: Nothing here means the
            ' getter returns Nothing.
            _lbl_Main_Agreement_Software_CountUserCash = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the telephony release switch. The release captions that follow share the same
    ''' unchecked setter pattern.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Freigabe der Telefonie' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_PhoneLicence As Text
        Get
            Return _lbl_Main_Agreement_Software_PhoneLicence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_PhoneLicence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the CTI release switch.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Freigabe der C.T.I.' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_CTILicence As Text
        Get
            Return _lbl_Main_Agreement_Software_CTILicence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_CTILicence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the EDI interface release switch.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Freigabe der EDI-Schnittstelle' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_EDILicence As Text
        Get
            Return _lbl_Main_Agreement_Software_EDILicence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_EDILicence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the X-invoice interface release switch.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Freigabe der X-Rechnung Schnittstelle' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_XBillLicence As Text
        Get
            Return _lbl_Main_Agreement_Software_XBillLicence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_XBillLicence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the release switch of the online marketplace interface.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Freigabe der Ebay-Schnittstelle' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_EbayLicence As Text
        Get
            Return _lbl_Main_Agreement_Software_EbayLicence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_EbayLicence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer-portal contracts option, first of three customer-portal captions.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Kundenportal - Verträge' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_CustomerPortal_Agreement As Text
        Get
            Return _lbl_Main_Agreement_Software_CustomerPortal_Agreement
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_CustomerPortal_Agreement = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer-portal documents option.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Kundenportal - Belege' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_CustomerPortal_Document As Text
        Get
            Return _lbl_Main_Agreement_Software_CustomerPortal_Document
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_CustomerPortal_Document = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer-portal ticket-system option, the last of the three portal captions.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Kundenportal - Ticket-System' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_CustomerPortal_Ticket As Text
        Get
            Return _lbl_Main_Agreement_Software_CustomerPortal_Ticket
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_CustomerPortal_Ticket = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the newsletter function release switch.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Freigabe der Newsletter-Funktion' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_NewsletterLicence As Text
        Get
            Return _lbl_Main_Agreement_Software_NewsletterLicence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_NewsletterLicence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the serial-number management release switch.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Freigabe der Seriennummer-Verwaltung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_SerialNumberManagement As Text
        Get
            Return _lbl_Main_Agreement_Software_SerialNumberManagement
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_SerialNumberManagement = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the German language-kit release. It is the only language-kit caption declared in
    ''' this region.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Freigabe für deutschen Sprachkit (DE)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_LanguageGermanLicence As Text
        Get
            Return _lbl_Main_Agreement_Software_LanguageGermanLicence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_LanguageGermanLicence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for shop licence 1 of five numbered shop licences. Each numbered slot has its own
    ''' backing field, so the five captions can be worded independently.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Shop-Lizenz 1' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_Shop1Licence As Text
        Get
            Return _lbl_Main_Agreement_Software_Shop1Licence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_Shop1Licence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for shop licence 2, same pattern as slot 1.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Shop-Lizenz 2' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_Shop2Licence As Text
        Get
            Return _lbl_Main_Agreement_Software_Shop2Licence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_Shop2Licence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for shop licence 3, same pattern as slot 1.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Shop-Lizenz 3' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_Shop3Licence As Text
        Get
            Return _lbl_Main_Agreement_Software_Shop3Licence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_Shop3Licence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for shop licence 4, same pattern as slot 1.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Shop-Lizenz 4' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_Shop4Licence As Text
        Get
            Return _lbl_Main_Agreement_Software_Shop4Licence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_Shop4Licence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for shop licence 5, the last numbered slot. Another slot would need its own property
    ''' and backing field in this same pattern.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Shop-Lizenz 5' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_Shop5Licence As Text
        Get
            Return _lbl_Main_Agreement_Software_Shop5Licence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_Shop5Licence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the licence that allows several warehouses.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - Lager-Lizenz (mehrere Lager)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_MultiStockLicence As Text
        Get
            Return _lbl_Main_Agreement_Software_MultiStockLicence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_MultiStockLicence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the option that enables a third sales agent in document entry.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Software - 3. Vertreter in Belegeingabe' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_Agent3Licence As Text
        Get
            Return _lbl_Main_Agreement_Software_Agent3Licence
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_Agent3Licence = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the calendar module option. Its description drops the software segment, but the
    ''' property name and category keep it in the software group.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Kalendermodul' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_Calendar As Text
        Get
            Return _lbl_Main_Agreement_Software_Calendar
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_Calendar = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the time-tracking option.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Zeiterfassung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_TimeTracking As Text
        Get
            Return _lbl_Main_Agreement_Software_TimeTracking
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_TimeTracking = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the Datanorm option.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Datanorm' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_Datanorm As Text
        Get
            Return _lbl_Main_Agreement_Software_Datanorm
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_Datanorm = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the statistics map option.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Statistik-Karte' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_StatisticMap As Text
        Get
            Return _lbl_Main_Agreement_Software_StatisticMap
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_StatisticMap = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the KanBan option. It uses the same Main_Agreement category as everything else
    ''' in this region.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - KanBan' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_KanBan As Text
        Get
            Return _lbl_Main_Agreement_Software_KanBan
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_KanBan = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the collective invoice option.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Sammelrechnung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_CollectiveBill As Text
        Get
            Return _lbl_Main_Agreement_Software_CollectiveBill
        End Get
        Set(value As Text)
            _lbl_Main_Agreement_Software_CollectiveBill = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the option under which stock is computed exclusively from delivery notes. It is
    ''' the last label caption before the text-box captions.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Bestandsberechnung ausschließlich über Lieferschein' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Agreement_Software_StockMovement_OnlyDelivery As Text
        Get
            Return _lbl_Main_Agreement_Software_StockMovement_OnlyDelivery
        End Get
        Set(value As Text)
            ' Unchecked store, so Nothing is kept if assigned.
            _lbl_Main_Agreement_Software_StockMovement_OnlyDelivery = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the agreement name text box. This is a txt_ entry rather than a lbl_ label, and
    ''' like the shop captions its setter ignores Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Name' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_Name As Text
        Get
            Return _txt_Main_Agreement_Name
        End Get
        Set(value As Text)
            ' Null guard: assigning Nothing keeps the earlier caption, so a read after Text N then
            ' Nothing still returns N.
            If value IsNot Nothing Then
                _txt_Main_Agreement_Name = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Caption for the additional-name text box. Unlike its neighbours Name and Number, it accepts
    ''' Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Zusatzname' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_AdditionalName As Text
        Get
            Return _txt_Main_Agreement_AdditionalName
        End Get
        Set(value As Text)
            ' Stores the value as given; assigning Nothing clears the caption to Nothing.
            _txt_Main_Agreement_AdditionalName = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the agreement number text box, guarded against Nothing like the name caption.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Nummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_Number As Text
        Get
            Return _txt_Main_Agreement_Number
        End Get
        Set(value As Text)
            ' Skips Nothing so the existing number caption survives a null assignment.
            If value IsNot Nothing Then
                _txt_Main_Agreement_Number = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Caption for the contract signing date text box. Of the four text-box captions, Name and
    ''' Number reject Nothing, while AdditionalName and this one accept it.
    ''' </summary>
    <System.ComponentModel.Category("Main_Agreement"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Vertrag - Datum Vertragsabschluss' ein."),
     System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Agreement_Sign As Text
        Get
            Return _txt_Main_Agreement_Sign
        End Get
        Set(value As Text)
            ' Unconditional store, so a Nothing assignment leaves this caption as Nothing.
            _txt_Main_Agreement_Sign = value
        End Set
    End Property

#End Region

End Class
