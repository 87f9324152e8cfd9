Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Main_Document"
#Region "Document - Header"
    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Beleg-Merkmal' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_DocumentNote() As Text
        Get
            ' The getter returns the stored field directly, with no default or fallback. A caption
            ' that was never set comes back in whatever state the field holds.
            Return Me._lbl_Main_Document_DocumentNote
        End Get
        Set(value As Text)
            ' The setter keeps the value exactly as passed, without validation or a check for
            ' Nothing. An empty or unset Text stays that way until it is assigned again.
            Me._lbl_Main_Document_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Vorgangs-Nummer' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Vorgangs-Nummer' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ProcessNumber() As Text
        Get
            ' The property grid groups these captions only by the Category attribute, and every
            ' property here uses "Main_Document". The header, position, customer and link regions
            ' therefore all appear as one flat category. A caption meant to show up in its own
            ' group needs its own Category string.
            Return Me._lbl_Main_Document_ProcessNumber
        End Get
        Set(value As Text)
            ' This caption is independent of the process-number captions for the generated order,
            ' delivery note and invoice. Each one writes its own field, even though the German
            ' wording matches.
            Me._lbl_Main_Document_ProcessNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - freie Beleg-Nummer' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - freie Beleg-Nummer' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_DocumentNumber() As Text
        Get
            ' Each property here overrides a member of LanguageOptions. A new name or a type other
            ' than Text has to match the base declaration, or the override no longer compiles.
            Return Me._lbl_Main_Document_DocumentNumber
        End Get
        Set(value As Text)
            ' The free document number is held apart from the process number. Changing one caption
            ' leaves the other untouched.
            Me._lbl_Main_Document_DocumentNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Beleg-Datum des Kunden' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Datum des Kunden' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_DateCustomer() As Text
        Get
            ' The customer's document date has its own caption, separate from the order date used
            ' in the link groups.
            Return Me._lbl_Main_Document_DateCustomer
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_DateCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Beleg-Nummer des Kunden' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Nummer des Kunden' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_NumberCustomer() As Text
        Get
            ' The customer's document number is a separate caption from the free document number,
            ' even though both label a number field.
            Return Me._lbl_Main_Document_NumberCustomer
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_NumberCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Zeichen des Kunden' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Zeichen des Kunden' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_CustomerMark() As Text
        Get
            ' The customer mark caption belongs only to the document header. No address or link
            ' property reads this field.
            Return Me._lbl_Main_Document_CustomerMark
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_CustomerMark = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Beleg-Text' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Text' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_DocumentText() As Text
        Get
            ' The document text, header text and footer text each have their own field. Setting
            ' one never fills in the others.
            Return Me._lbl_Main_Document_DocumentText
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_DocumentText = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Beleg-Kopftext' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Kopftext' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_HeaderText() As Text
        Get
            Return Me._lbl_Main_Document_HeaderText
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_HeaderText = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Beleg-Fusstext' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Beleg-Fusstext' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_FooterText() As Text
        Get
            ' The footer text caption is paired with the header text caption above, and each
            ' stores its value on its own.
            Return Me._lbl_Main_Document_FooterText
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_FooterText = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Voraussichtliches Lieferdatum' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Voraussichtliches Lieferdatum' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ExpectedDeliveryDate() As Text
        Get
            ' The expected delivery date and the expected delivery calendar week are two captions
            ' in two fields. A form that shows both needs both set.
            Return Me._lbl_Main_Document_ExpectedDeliveryDate
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_ExpectedDeliveryDate = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Voraussichtliches Lieferwoche (KW)' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Voraussichtliches Lieferwoche (KW)' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ExpectedDeliveryCalendarWeek() As Text
        Get
            ' The calendar-week caption is kept apart from the date caption, so the two labels can
            ' read differently.
            Return Me._lbl_Main_Document_ExpectedDeliveryCalendarWeek
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_ExpectedDeliveryCalendarWeek = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Liefer-Information' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Liefer-Information' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_DeliveryInfo() As Text
        Get
            ' The delivery information caption is the free-text counterpart to the expected date
            ' and week captions. It is stored separately.
            Return Me._lbl_Main_Document_DeliveryInfo
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_DeliveryInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Wunsch Liefertermin des Kunden' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Wunsch Liefertermin des Kunden' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_DesiredDeliveryDate() As Text
        Get
            ' The customer's desired date, week and info mirror the expected date, week and info.
            ' Each of the six has its own field, so the "desired" and "expected" captions can
            ' differ.
            Return Me._lbl_Main_Document_DesiredDeliveryDate
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_DesiredDeliveryDate = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Wunsch Liefer-KW des Kunden' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Wunsch Liefer-KW des Kunden' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_DesiredDeliveryCalendarWeek() As Text
        Get
            ' The desired calendar-week caption is independent of the expected calendar-week
            ' caption, even though both label a week.
            Return Me._lbl_Main_Document_DesiredDeliveryCalendarWeek
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_DesiredDeliveryCalendarWeek = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Wunsch Liefer-Info des Kunden' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Wunsch Liefer-Info des Kunden' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_DesiredDeliveryInfo() As Text
        Get
            Return Me._lbl_Main_Document_DesiredDeliveryInfo
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_DesiredDeliveryInfo = value
        End Set
    End Property

#End Region

#Region "Document - Positions"

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Positions-Nummer' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Positions-Nummer' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_PositionNumber() As Text
        Get
            ' The position number caption labels the field itself. The headline for changing the
            ' number is a separate property.
            Return Me._lbl_Main_Document_PositionNumber
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_PositionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Überschrift - Positionsnummer verändern' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Überschrift - Positionsnummer verändern' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_SetPositionNumber_Headline() As Text
        Get
            ' The headline for the dialog that changes a position number has its own field.
            ' Editing the field caption does not change this headline.
            Return Me._lbl_Main_Document_SetPositionNumber_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_SetPositionNumber_Headline = value
        End Set
    End Property

#End Region

#Region "Document - Customer"

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Besuchsadresse' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Besuchsadresse' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_Visitor() As Text
        Get
            ' The visitor, shipping and billing address captions are three separate values. A form
            ' showing all three address types needs each one set.
            Return Me._lbl_Main_Document_Address_Visitor
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_Visitor = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Lieferadresse' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Lieferadresse' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_Shipping() As Text
        Get
            Return Me._lbl_Main_Document_Address_Shipping
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_Shipping = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Rechnungsadresse' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Rechnungsadresse' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_Billing() As Text
        Get
            Return Me._lbl_Main_Document_Address_Billing
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_Billing = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Ansprechpartner' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Ansprechpartner' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_ContactPerson() As Text
        Get
            ' The contact person caption is part of the address group but does not depend on any
            ' of the address-type captions.
            Return Me._lbl_Main_Document_Address_ContactPerson
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_ContactPerson = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Firmenname 1' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Firmenname 1' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_Company1() As Text
        Get
            Return Me._lbl_Main_Document_Address_Company1
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_Company1 = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Firmenname 2' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Firmenname 2' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_Company2() As Text
        Get
            Return Me._lbl_Main_Document_Address_Company2
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_Company2 = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Firmenname 3' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Firmenname 3' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_Company3() As Text
        Get
            Return Me._lbl_Main_Document_Address_Company3
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_Company3 = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Land' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Land' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_State() As Text
        Get
            ' This property carries the caption for 'Land', while FederalState carries
            ' 'Bundesland'. Keep that pairing when either one is moved or renamed.
            Return Me._lbl_Main_Document_Address_State
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_State = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - PLZ / Ort / Ortsteil' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - PLZ / Ort / Ortsteil' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_PostCodeCity() As Text
        Get
            ' Postcode, city and district share this single caption rather than having one each.
            Return Me._lbl_Main_Document_Address_PostCodeCity
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_PostCodeCity = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Straße / Nr. / ZusatzFirmenname 1' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Straße / Nr. / ZusatzFirmenname 1' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_StreetNumber() As Text
        Get
            Return Me._lbl_Main_Document_Address_StreetNumber
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_StreetNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Bundesland' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Bundesland' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_FederalState() As Text
        Get
            ' The 'Bundesland' caption lives here and is separate from the 'Land' caption in
            ' Address_State.
            Return Me._lbl_Main_Document_Address_FederalState
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_FederalState = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Nachname' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Nachname' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_LastName() As Text
        Get
            ' Last name, first name and salutation/title are three separate captions, and none of
            ' them is built from another.
            Return Me._lbl_Main_Document_Address_LastName
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_LastName = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Vorname' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Vorname' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_Firstname() As Text
        Get
            Return Me._lbl_Main_Document_Address_Firstname
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_Firstname = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Adresse - Anrede / Titel' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Adresse - Anrede / Titel' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Address_SalutationTitle() As Text
        Get
            ' Salutation and title share this one caption.
            Return Me._lbl_Main_Document_Address_SalutationTitle
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Address_SalutationTitle = value
        End Set
    End Property

#End Region

#Region "Document - Links"

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierte Bestellung - Eingabeparameter' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Eingabeparameter' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Booking_Headline() As Text
        Get
            Return Me._lbl_Main_Document_Link_Booking_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Booking_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierte Bestellung - Bestell-Datum' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Bestell-Datum' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Booking_Date() As Text
        Get
            ' The order date caption for the generated order is stored on its own, apart from the
            ' main document's dates.
            Return Me._lbl_Main_Document_Link_Booking_Date
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Booking_Date = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierte Bestellung - Vorgangs-Nummer' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Vorgangs-Nummer' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Booking_ProcessNumber() As Text
        Get
            ' The process number caption here is independent of the main document's process number
            ' caption.
            Return Me._lbl_Main_Document_Link_Booking_ProcessNumber
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Booking_ProcessNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierte Bestellung - Freie Beleg-Nummer' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Freie Beleg-Nummer' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Booking_DocumentNumber() As Text
        Get
            ' The free document number for the generated order is its own caption, separate from
            ' the one in the delivery note and invoice groups.
            Return Me._lbl_Main_Document_Link_Booking_DocumentNumber
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Booking_DocumentNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierte Bestellung - Beleg-Datum Kd.' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Beleg-Datum Kd.' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Booking_DateCustomer() As Text
        Get
            ' The abbreviated "Kd." wording in the German description belongs to this
            ' generated-order caption only. The main header keeps its own full-length caption.
            Return Me._lbl_Main_Document_Link_Booking_DateCustomer
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Booking_DateCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierte Bestellung - Beleg-Nr. Kd.' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Bestellung - Beleg-Nr. Kd.' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Booking_NumberCustomer() As Text
        Get
            Return Me._lbl_Main_Document_Link_Booking_NumberCustomer
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Booking_NumberCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierter Lieferschein - Eingabeparameter' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Eingabeparameter' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Delivery_Headline() As Text
        Get
            ' The delivery note group repeats the order group's structure (headline, date, process
            ' number, document number, customer date, customer number), but every field is
            ' separate.
            Return Me._lbl_Main_Document_Link_Delivery_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Delivery_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierter Lieferschein - Bestell-Datum' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Bestell-Datum' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Delivery_Date() As Text
        Get
            ' This date caption belongs only to the delivery note group. Setting it leaves the
            ' order and invoice date captions as they are.
            Return Me._lbl_Main_Document_Link_Delivery_Date
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Delivery_Date = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierter Lieferschein - Vorgangs-Nummer' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Vorgangs-Nummer' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Delivery_ProcessNumber() As Text
        Get
            Return Me._lbl_Main_Document_Link_Delivery_ProcessNumber
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Delivery_ProcessNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierter Lieferschein - Freie Beleg-Nummer' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Freie Beleg-Nummer' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Delivery_DocumentNumber() As Text
        Get
            ' The delivery note's free document number caption is kept apart from the order's and
            ' the invoice's.
            Return Me._lbl_Main_Document_Link_Delivery_DocumentNumber
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Delivery_DocumentNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierter Lieferschein - Beleg-Datum Kd.' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Beleg-Datum Kd.' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Delivery_DateCustomer() As Text
        Get
            ' The customer date caption for the delivery note mirrors the one for the order but is
            ' stored in a different field.
            Return Me._lbl_Main_Document_Link_Delivery_DateCustomer
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Delivery_DateCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierter Lieferschein - Beleg-Nr. Kd.' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierter Lieferschein - Beleg-Nr. Kd.' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Delivery_NumberCustomer() As Text
        Get
            Return Me._lbl_Main_Document_Link_Delivery_NumberCustomer
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Delivery_NumberCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierte Rechnung - Eingabeparameter' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Eingabeparameter' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Bill_Headline() As Text
        Get
            ' The invoice group has a headline, date, process number and document number caption.
            ' Each writes its own field, like the other two link groups.
            Return Me._lbl_Main_Document_Link_Bill_Headline
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Bill_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierte Rechnung - Bestell-Datum' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Bestell-Datum' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Bill_Date() As Text
        Get
            ' This date caption belongs only to the invoice group and can be set independently of
            ' the order and delivery note dates.
            Return Me._lbl_Main_Document_Link_Bill_Date
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Bill_Date = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierte Rechnung - Vorgangs-Nummer' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Vorgangs-Nummer' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Bill_ProcessNumber() As Text
        Get
            Return Me._lbl_Main_Document_Link_Bill_ProcessNumber
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Bill_ProcessNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the language text for the label to 'Beleg - Automatisch generierte Rechnung - Freie Beleg-Nummer' (main document property)
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Freie Beleg-Nummer' ein.")>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Bill_DocumentNumber() As Text
        Get
            ' The invoice's free document number caption is the last one in the links region. It
            ' is still listed under "Main_Document" in the property grid.
            Return Me._lbl_Main_Document_Link_Bill_DocumentNumber
        End Get
        Set(value As Text)
            Me._lbl_Main_Document_Link_Bill_DocumentNumber = value
        End Set
    End Property

#End Region

#End Region


End Class
