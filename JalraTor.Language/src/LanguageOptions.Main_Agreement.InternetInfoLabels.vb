Imports System.ComponentModel

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region " Standards "

#Region " Eigenschaften "

#Region " Stammsatz - Agreement "

#Region " Stammsatz - Agreement - InternetInfo "

#Region " Stammsatz - Agreement - InternetInfo - allgemein / Impressum "

#Region " Stammsatz - Agreement - InternetInfo - Impressum "

   ''' <summary>
   ''' Every property here uses the category "Main_Agreement", so the property grid shows them all
   ''' under one heading, whatever region they sit in. Content visibility tells the designer
   ''' serializer to write the members of the returned Text object instead of assigning a new one.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Lösch-Antrag - Status erfolglos' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainDelete_Status_Unsuccessful As Text
       Get
           ' The null check in the other setters proves that Text is a reference type. The getter
           ' therefore returns the stored instance itself, and changes made to its members in the
           ' editor take effect without the setter running.
           Return _lbl_Main_Agreement_InternetInfo_DomainDelete_Status_Unsuccessful
       End Get
       Set(value As Text)
           ' This setter has no null check. Assigning Nothing clears the caption, and the getter
           ' returns Nothing afterwards. The same holds for the working status, vhost.conf,
           ' privacy and mailbox-size captions.
           _lbl_Main_Agreement_InternetInfo_DomainDelete_Status_Unsuccessful = value
       End Set
   End Property

   ''' <summary>
   ''' Together with the unsuccessful status above, this caption labels a state of a domain delete
   ''' request, per its description. Both setters store whatever they receive, so either caption can
   ''' be set or cleared without affecting the other.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Domain Lösch-Antrag - Status in Arbeit' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_DomainDelete_Status_Working As Text
       Get
           ' Like every getter in this file, this one creates nothing and copies nothing. It
           ' returns the field as it stands, so if the setter last received Nothing, the result is
           ' Nothing.
           Return _lbl_Main_Agreement_InternetInfo_DomainDelete_Status_Working
       End Get
       Set(value As Text)
           ' Worked case: assign caption A, then assign Nothing. The field ends as Nothing and the
           ' next read returns Nothing, so a consumer of this status caption has to test for null
           ' before using its members.
           _lbl_Main_Agreement_InternetInfo_DomainDelete_Status_Working = value
       End Set
   End Property

   ''' <summary>
   ''' The vhost.conf caption uses the same unguarded setter as the domain delete captions, although
   ''' its description ties it to the vhost.conf additions rather than to the delete request.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - vhost.conf Ergänzungen' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_vhostconf As Text
       Get
           ' The returned object is the one held here. Edits a caller makes through it are seen by
           ' every later reader of this property, and the setter plays no part in them.
           Return _lbl_Main_Agreement_InternetInfo_vhostconf
       End Get
       Set(value As Text)
           ' The property is Overridable, so a derived language class can replace this plain store
           ' with its own rule. The null handling described in this file holds only for this
           ' class's own accessors.
           _lbl_Main_Agreement_InternetInfo_vhostconf = value
       End Set
   End Property

   ''' <summary>
   ''' The imprint captions that follow all use a null-ignoring setter, unlike the domain-delete
   ''' and vhost.conf captions above.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Firma (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintCompany As Text
       Get
           ' Reading back after an assignment of Nothing returns the caption stored before it. The
           ' getter therefore gives a caller no way to tell that its null assignment was dropped.
           Return _lbl_Main_Agreement_InternetInfo_ImprintCompany
       End Get
       Set(value As Text)
           ' Assigning Nothing is silently ignored and the previous caption stays in place, so
           ' this caption cannot be cleared by setting it to Nothing. Once it holds a value, no
           ' assignment through this setter makes it null again.
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintCompany = value
       End Set
   End Property

   ''' <summary>
   ''' The guard tests only the reference. Any Text instance passes it, whatever it contains, and
   ''' replaces the stored caption. To change the name caption, assign a new Text; assigning Nothing
   ''' changes nothing.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Name / Vorname (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintName As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintName
       End Get
       Set(value As Text)
           ' Worked case: store caption A, assign Nothing, then store B. The field goes A, A, B
           ' and the getter returns B, because only the middle assignment fails the IsNot Nothing
           ' test.
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintName = value
       End Set
   End Property

   ''' <summary>
   ''' The description ties this caption to the country entry of the imprint. The property adds no
   ''' logic for it beyond the null guard shared by the imprint group.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Land (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintState As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintState
       End Get
       Set(value As Text)
           ' As in the other imprint setters, the check and the assignment sit on one line. No
           ' other work happens here, whether the value is kept or dropped.
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintState = value
       End Set
   End Property

   ''' <summary>
   ''' One caption covers postcode and city together, per the description. The property stores a
   ''' single Text and does not split or combine anything itself.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - PLZ / Ort (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintPostcodeCity As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintPostcodeCity
       End Get
       Set(value As Text)
           ' Each imprint setter writes only its own field, so assigning imprint captions in any
           ' order gives the same end state. Setting this one does not touch the street or country
           ' captions.
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintPostcodeCity = value
       End Set
   End Property

   ''' <summary>
   ''' The description lists street, number, addition and place for this one caption. As with the
   ''' postcode caption, the property just keeps one Text object.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Straße / Nr. / Zusatz / Ort (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintStreet As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintStreet
       End Get
       Set(value As Text)
           ' Worked case with two fields: store T1 here and T2 as the phone caption, then assign
           ' Nothing to both. The street caption stays T1 and the phone caption stays T2.
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintStreet = value
       End Set
   End Property

   ''' <summary>
   ''' Phone and fax have separate captions, each with its own field and guard. A translation can
   ''' therefore fill one and leave the other holding its earlier text.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Telefon (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintPhone As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintPhone
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintPhone = value
       End Set
   End Property

   ''' <summary>
   ''' Like the phone caption, the fax caption keeps its previous Text when Nothing is assigned.
   ''' Nothing in these accessors ties the two values together.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Telefax (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintFax As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintFax
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintFax = value
       End Set
   End Property

   ''' <summary>
   ''' This imprint e-mail caption is a separate property from the e-mail address caption in the
   ''' e-mail details and from the data protection officer's e-mail caption. Each of the three keeps
   ''' its own field.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - E-Mail (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintEMail As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintEMail
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintEMail = value
       End Set
   End Property

   ''' <summary>
   ''' The corporate form has its own caption in the imprint group. The setter accepts any non-null
   ''' Text for it and does not check what the text says.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Gesellschaftsform (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintCorporationForm As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintCorporationForm
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintCorporationForm = value
       End Set
   End Property

   ''' <summary>
   ''' The description ties this caption to the person responsible for the content of the imprint
   ''' entry. It follows the same null-ignoring rule as the rest of the group.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Inhaltlich verantwortliche Person (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintResponsiblePerson As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintResponsiblePerson
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintResponsiblePerson = value
       End Set
   End Property

   ''' <summary>
   ''' The register court and the register number below use two separate captions with separate
   ''' fields, so a language can label them differently.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Register-Gericht (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintRegisterJustice As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintRegisterJustice
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintRegisterJustice = value
       End Set
   End Property

   ''' <summary>
   ''' This caption uses the same guarded pattern as the register court caption above. Assigning
   ''' Nothing to one of the pair does not affect the other.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Register-Nummer (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintRegisterNumber As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintRegisterNumber
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintRegisterNumber = value
       End Set
   End Property

   ''' <summary>
   ''' The sales tax identification caption and the tax number caption below are independent
   ''' properties. Nothing in these accessors copies one into the other when only one is set.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - U.St.Id.Nr. (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintSalesTaxIdentificationNumber As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintSalesTaxIdentificationNumber
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintSalesTaxIdentificationNumber = value
       End Set
   End Property

   ''' <summary>
   ''' Worked case: a caller sets the tax number caption to a new Text and passes Nothing for the
   ''' sales tax caption. Only the tax number caption changes; the sales tax caption keeps its
   ''' earlier Text.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Steuer-Nummer (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintTaxNumber As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintTaxNumber
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintTaxNumber = value
       End Set
   End Property

   ''' <summary>
   ''' The regulatory authority caption is another guarded imprint caption. Like all the others
   ''' here, it is stored and returned by reference.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Regulierungsbehörde (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintRegulatoryAuthority As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintRegulatoryAuthority
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintRegulatoryAuthority = value
       End Set
   End Property

   ''' <summary>
   ''' The caption for other imprint details is the last property in the imprint group with the
   ''' null-ignoring setter. The privacy captions that follow store Nothing as given.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Sonstiges (für Impressum-Eintrag)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_ImprintOthers As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_ImprintOthers
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_ImprintOthers = value
       End Set
   End Property

#End Region

#End Region

#Region " Stammsatz - Agreement - InternetInfo - Privacy / Datenschutz "

   ''' <summary>
   ''' The data protection officer headline opens the privacy group. Its description marks it as a
   ''' headline rather than a field label, but the property handles it exactly like the field
   ''' captions.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Überschrift' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Headline As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Headline
       End Get
       Set(value As Text)
           ' Unlike the imprint captions, the privacy captions store Nothing as given, so code
           ' reading them must allow for a null result.
           _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Headline = value
       End Set
   End Property

   ''' <summary>
   ''' This caption covers the case where no data protection officer is named. It sits beside the
   ''' officer's detail captions and shares their unguarded setter, so each of them can be reset to
   ''' Nothing.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Keiner Benannt' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_None As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_None
       End Get
       Set(value As Text)
           ' Worked case: store caption A, then assign Nothing. The getter now returns Nothing
           ' instead of A. An imprint caption would keep A in the same sequence.
           _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_None = value
       End Set
   End Property

   ''' <summary>
   ''' Per its description, the officer's name caption covers last name and first name in one Text.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Name/Vorname' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Name As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Name
       End Get
       Set(value As Text)
           _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Name = value
       End Set
   End Property

   ''' <summary>
   ''' The addition caption stores whatever the setter receives, including Nothing, like the rest of
   ''' the officer group.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Zusatz' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Addon As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Addon
       End Get
       Set(value As Text)
           _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Addon = value
       End Set
   End Property

   ''' <summary>
   ''' In meaning, the officer's country caption matches the imprint country caption. Unlike that
   ''' one, it is cleared when Nothing is assigned.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Land' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_State As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_State
       End Get
       Set(value As Text)
           _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_State = value
       End Set
   End Property

   ''' <summary>
   ''' Postcode and city share one caption here, as in the imprint group. Between the two groups,
   ''' only the null handling of the setter differs.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - PLZ/Ort' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_PostcodeCity As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_PostcodeCity
       End Get
       Set(value As Text)
           _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_PostcodeCity = value
       End Set
   End Property

   ''' <summary>
   ''' In the officer group, street, number and addition share one caption, and the property stores
   ''' it as a single Text.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Straße/Nummer/Zusatz' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Street As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Street
       End Get
       Set(value As Text)
           _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Street = value
       End Set
   End Property

   ''' <summary>
   ''' This phone caption belongs to the officer group. The imprint phone caption is a separate
   ''' property with a separate field, so changing one leaves the other as it was.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - Telefon-Nummer' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Phone As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Phone
       End Get
       Set(value As Text)
           _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_Phone = value
       End Set
   End Property

   ''' <summary>
   ''' Assigning Nothing here clears only the officer's e-mail caption. The imprint e-mail and
   ''' e-mail address captions keep their own values.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - Datenschutzbeauftragter - E-Mail Adresse' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_EMail As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_EMail
       End Get
       Set(value As Text)
           _lbl_Main_Agreement_InternetInfo_Privacy_DataSecurityOfficer_EMail = value
       End Set
   End Property

   ''' <summary>
   ''' Per its description, the SSL encryption caption is listed under privacy, and it is the last
   ''' caption of that group.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - Datenschutz - SSL-Verschlüsselung' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_Privacy_SSL As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_Privacy_SSL
       End Get
       Set(value As Text)
           ' The SSL caption sits in the privacy group and follows its rule: Nothing is stored,
           ' not ignored.
           _lbl_Main_Agreement_InternetInfo_Privacy_SSL = value
       End Set
   End Property

#End Region

#End Region

#Region " Stammsatz - Agreement - InternetInfo - E-Mail "

   ''' <summary>
   ''' The description gives the size in gigabytes. This property only holds the caption and does no
   ''' unit handling or conversion of any size value.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - E-Mail - Maximale Postfachgröße in GB' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_EMail_MailboxSizeMax As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_EMail_MailboxSizeMax
       End Get
       Set(value As Text)
           ' This setter is unguarded like the privacy captions, while the e-mail detail captions
           ' below reject Nothing.
           _lbl_Main_Agreement_InternetInfo_EMail_MailboxSizeMax = value
       End Set
   End Property

   ''' <summary>
   ''' The description defines #PF# as a placeholder for the current mailbox size, so translated
   ''' texts should keep that token.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - Internet - E-Mail - Postfachgröße aktuell' ein.|Platzhalter #PF# = Postfachgröße")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_EMail_MailboxSizeCurrentInfo As Text
       Get
           ' The getter does not replace #PF#. It returns the caption exactly as it was stored,
           ' with the token still in place.
           Return _lbl_Main_Agreement_InternetInfo_EMail_MailboxSizeCurrentInfo
       End Get
       Set(value As Text)
           ' The setter does not check that the new Text carries #PF#. A text without the token is
           ' stored all the same, and so is Nothing.
           _lbl_Main_Agreement_InternetInfo_EMail_MailboxSizeCurrentInfo = value
       End Set
   End Property

#End Region

#Region " Stammsatz - Agreement - InternetInfo - E-Mail - Details "

   ''' <summary>
   ''' This property holds only a Text caption for the password field, not a password value. A null
   ''' assignment leaves the existing caption in place.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - E-Mail - Passwort' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_EMailPassword As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_EMailPassword
       End Get
       Set(value As Text)
           ' The e-mail detail captions go back to the null-ignoring setter and keep their last
           ' value when Nothing is assigned.
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_EMailPassword = value
       End Set
   End Property

   ''' <summary>
   ''' The e-mail address caption is guarded like the password caption. Once it holds a Text, a
   ''' later assignment of Nothing leaves that Text in place.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - E-Mail - E-Mail Adresse' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_EMailAddress As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_EMailAddress
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_EMailAddress = value
       End Set
   End Property

   ''' <summary>
   ''' The server caption follows the same pattern. Its field changes only when an actual Text
   ''' instance is assigned.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - E-Mail - E-Mail Server' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_EMailServer As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_EMailServer
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_EMailServer = value
       End Set
   End Property

   ''' <summary>
   ''' Per its description, this caption labels how mail is received. The property stores only the
   ''' caption for that choice, not the choice itself.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - E-Mail - E-Mail Empfangs-Art' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_EMailPickUpType As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_EMailPickUpType
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_EMailPickUpType = value
       End Set
   End Property

   ''' <summary>
   ''' Worked case: store F1 as the forwarding caption, then assign Nothing and read it back. The
   ''' getter returns F1, the same object that was stored.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - E-Mail - E-Mail weiterleiten an' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_EMailForwardingAddress As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_EMailForwardingAddress
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_EMailForwardingAddress = value
       End Set
   End Property

   ''' <summary>
   ''' The catch-all caption is the last of the guarded e-mail detail captions. It shares their rule
   ''' that Nothing leaves the stored Text unchanged.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - E-Mail - Catch-All' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_EMailCatchAll As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_EMailCatchAll
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_EMailCatchAll = value
       End Set
   End Property

#End Region

#End Region

#Region " Stammsatz - Agreement - InternetInfo - Domain - Sub "

   ''' <summary>
   ''' The subdomain name caption is a guarded caption, like the e-mail details. It stores a label
   ''' Text and holds no subdomain data.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Sub-Domain - Name' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_SubDomainName As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_SubDomainName
       End Get
       Set(value As Text)
           ' The subdomain captions also ignore Nothing.
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_SubDomainName = value
       End Set
   End Property

   ''' <summary>
   ''' This caption labels the subdomain's IP address field. The property validates nothing about
   ''' addresses and keeps only the caption object.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Sub-Domain - IP-Adresse' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_SubDomainIP As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_SubDomainIP
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_SubDomainIP = value
       End Set
   End Property

   ''' <summary>
   ''' Per its description, this caption labels the option to treat a subdomain as its own site. The
   ''' property stores only the label, not the option's state.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Sub-Domain - als eigene Seite behandeln' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_SubDomainAsOwnSide As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_SubDomainAsOwnSide
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_SubDomainAsOwnSide = value
       End Set
   End Property

#End Region

#Region " Stammsatz - Agreement - InternetInfo - Sub-User "

   ''' <summary>
   ''' The sub-user account caption belongs to the last group in this file. Like the subdomain
   ''' captions, it uses the null-ignoring setter.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Sub-User - Account' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_SubUser_Account As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_SubUser_Account
       End Get
       Set(value As Text)
           ' The sub-user captions also ignore Nothing. Of the captions in this file, only the
           ' domain-delete, vhost.conf, privacy and mailbox-size ones can become null through
           ' their setter.
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_SubUser_Account = value
       End Set
   End Property

   ''' <summary>
   ''' Like the e-mail password caption, this sub-user password property holds only a label Text and
   ''' no credential. Assigning Nothing leaves the label unchanged.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Sub-User - Passwort' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_SubUser_Password As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_SubUser_Password
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_SubUser_Password = value
       End Set
   End Property

   ''' <summary>
   ''' The authority caption is the last property here. Like the other sub-user captions, it can be
   ''' replaced by any non-null Text but is not cleared by Nothing.
   ''' </summary>
   <Category("Main_Agreement")> <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Vertrag - InternetInfo - Sub-User - Berechtigung' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overridable Property lbl_Main_Agreement_InternetInfo_SubUser_Authority As Text
       Get
           Return _lbl_Main_Agreement_InternetInfo_SubUser_Authority
       End Get
       Set(value As Text)
           If (value IsNot Nothing) Then _lbl_Main_Agreement_InternetInfo_SubUser_Authority = value
       End Set
   End Property

#End Region

#End Region

#End Region

End Class
