' Provides caption texts for workflow program settings (calendar special days and event types,
' shop entries), user communication-type defaults, time tracking and KanBan board options, as
' overridable properties of the partial LanguageOptions class. Each property is a plain
' pass-through: the getter returns its private backing field and the setter overwrites it with no
' checks, events or side effects. The properties therefore share no state with one another and can
' be read or written in any order. The Category and Description attributes group and explain each
' entry in a property grid. DesignerSerializationVisibility.Content tells the designer serializer
' to write out the contents of the returned object instead of assigning a new reference.
Option Strict Off
Option Explicit On
Imports CSDatabaseLib
Imports CSStringMethodLib
Imports CSDBLanguage
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Workflow - Program - Voreinstellung - Kalender - Sondertage - Urlaub und Krank"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_Program")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Kalender - Standard-Art - Sondertag-Gruppe - Urlaub' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Program_DefaultCalendarInlay_HolidayGroup_Holidays() As Text
        Get
            ' Returns the stored caption for the holiday entry of the calendar's special-day
            ' group. If nothing was ever assigned, the field still holds its default value, which
            ' for a reference type is Nothing, so callers that format the caption must handle that
            ' case.
            Return _txt_Workflow_Program_DefaultCalendarInlay_HolidayGroup_Holidays
        End Get
        Set(ByVal Value As Text)
            ' Stores whatever is passed, including Nothing, without validation or conversion. The
            ' getter above then returns exactly this value, so any code that reads the caption
            ' afterwards sees the change at once.
            _txt_Workflow_Program_DefaultCalendarInlay_HolidayGroup_Holidays = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_Program")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Kalender - Standard-Art - Sondertag-Gruppe - Krank' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Program_DefaultCalendarInlay_HolidayGroup_PlantHolidays() As Text
        Get
            ' The Description attribute on this property names the sick-day ('Krank') entry of the
            ' special-day group. The property grid displays that text next to this member, so the
            ' attribute and not the member name tells a translator which field is meant.
            Return _txt_Workflow_Program_DefaultCalendarInlay_HolidayGroup_PlantHolidays
        End Get
        Set(ByVal Value As Text)
            ' Overwrites the previous caption. Because the property is Overridable, a derived
            ' language class can replace both accessors, and this assignment then runs only if the
            ' override calls the base implementation.
            _txt_Workflow_Program_DefaultCalendarInlay_HolidayGroup_PlantHolidays = Value
        End Set
    End Property

#End Region


#Region "Workflow - Program - Voreinstellung - Kalender - Standard-Art - Ereignis-Art"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_Program")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Kalender - Standard-Art - Ereignis-Art - Termin' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Program_DefaultCalendarInlay_EventType_Meeting() As Text
        Get
            ' Caption of the meeting ('Termin') entry among the calendar's event types. The getter
            ' creates nothing lazily, so an unset field comes back as its default rather than as
            ' an empty caption.
            Return _txt_Workflow_Program_DefaultCalendarInlay_EventType_Meeting
        End Get
        Set(ByVal Value As Text)
            ' Plain assignment with no change notification. A control that already shows the old
            ' caption keeps it until something reads this property again and reapplies the text.
            _txt_Workflow_Program_DefaultCalendarInlay_EventType_Meeting = Value
        End Set
    End Property


#End Region


#Region "Workflow - Program - Shop - Thrusted Shop"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_Program_Shop")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Thrusted Shop - Aktiv' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_ThrustedShop() As Text
        Get
            ' Label caption for the shop's 'active' switch. It is grouped under the
            ' Workflow_Program_Shop category, so a property grid lists it apart from the calendar
            ' entries that use Workflow_Program.
            Return _lbl_Workflow_Program_ThrustedShop
        End Get
        Set(ByVal Value As Text)
            ' Replaces the label caption without comparing it to the old value. Assigning the same
            ' value twice simply rewrites the field, and nothing counts or rejects repeated
            ' writes.
            _lbl_Workflow_Program_ThrustedShop = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_Program_Shop")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Thrusted Shop - ID' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_ThrustedShop_ID() As Text
        Get
            ' Label caption for the shop ID. It is kept in its own field, separate from the
            ' textbox caption below, so the two can carry different wording.
            Return _lbl_Workflow_Program_ThrustedShop_ID
        End Get
        Set(ByVal Value As Text)
            ' Stores only the label text for the ID. The matching textbox caption is not touched;
            ' it must be set through its own property.
            _lbl_Workflow_Program_ThrustedShop_ID = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_Program_Shop")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Thrusted Shop - ID' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Program_ThrustedShop_ID() As Text
        Get
            ' Textbox caption for the same shop ID entry. The lbl_ and txt_ prefixes distinguish
            ' the two captions, while the rest of the name is the same.
            Return _txt_Workflow_Program_ThrustedShop_ID
        End Get
        Set(ByVal Value As Text)
            ' Writes the textbox caption. Like every setter in this file it accepts Nothing, and a
            ' later read then returns Nothing.
            _txt_Workflow_Program_ThrustedShop_ID = Value
        End Set
    End Property

#End Region


#Region "Workflow - User - Konstanten - Kommunikationsarten"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Voreinstellung Kommunikationsarten - Überschrift' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Default_CommunicationType_Headline() As Text
        Get
            ' Headline label for the block of default communication types. This region defines one
            ' label caption and one textbox caption for each of five channels (phone, mobile, fax,
            ' e-mail, internet) and for each channel's CP counterpart, and each caption has its
            ' own field.
            Return _lbl_Workflow_Default_CommunicationType_Headline
        End Get
        Set(ByVal Value As Text)
            ' Sets the headline independently of the ten channel labels that follow. Changing it
            ' affects no other caption in the block.
            _lbl_Workflow_Default_CommunicationType_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Voreinstellung Kommunikationsarten - Telefon' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Default_CommunicationType_Phone() As Text
        Get
            ' Label caption for the phone channel. Its CP counterpart,
            ' lbl_Workflow_Default_CommunicationType_PhoneCP, further down is a separate field, so
            ' both need a value for a complete translation.
            Return _lbl_Workflow_Default_CommunicationType_Phone
        End Get
        Set(ByVal Value As Text)
            ' Stores the phone label text. The textbox caption for the same channel lives in
            ' txt_Workflow_Default_CommunicationType_Phone and is not updated by this write.
            _lbl_Workflow_Default_CommunicationType_Phone = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Voreinstellung Kommunikationsarten - Handy' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Default_CommunicationType_Handy() As Text
        Get
            ' Label caption for the mobile ('Handy') channel, returned exactly as it was last
            ' assigned.
            Return _lbl_Workflow_Default_CommunicationType_Handy
        End Get
        Set(ByVal Value As Text)
            ' Overwrites the mobile label caption, with no trimming or length check on the stored
            ' value.
            _lbl_Workflow_Default_CommunicationType_Handy = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Voreinstellung Kommunikationsarten - Telefax' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Default_CommunicationType_Fax() As Text
        Get
            ' Label caption for the fax channel. It is exposed in the Workflow_User category
            ' together with the other communication-type entries.
            Return _lbl_Workflow_Default_CommunicationType_Fax
        End Get
        Set(ByVal Value As Text)
            ' Assigns the fax label caption. The setter has no side effects, so it can be called
            ' before or after any other caption is set.
            _lbl_Workflow_Default_CommunicationType_Fax = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Voreinstellung Kommunikationsarten - E-Mail' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Default_CommunicationType_EMail() As Text
        Get
            ' Label caption for the e-mail channel. Reading it does no work beyond returning the
            ' field.
            Return _lbl_Workflow_Default_CommunicationType_EMail
        End Get
        Set(ByVal Value As Text)
            ' Stores the e-mail label text. Nothing here links it to the e-mail CP label, which is
            ' updated separately.
            _lbl_Workflow_Default_CommunicationType_EMail = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Voreinstellung Kommunikationsarten - Internet' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Default_CommunicationType_Internet() As Text
        Get
            ' Label caption for the internet channel of the communication-type defaults.
            Return _lbl_Workflow_Default_CommunicationType_Internet
        End Get
        Set(ByVal Value As Text)
            ' Writes the internet label caption with a plain field assignment.
            _lbl_Workflow_Default_CommunicationType_Internet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Voreinstellung Kommunikationsarten - Telefon Ansprechpartner' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Default_CommunicationType_PhoneCP() As Text
        Get
            ' Label caption for the phone entry of the contact person (Description: 'Telefon
            ' Ansprechpartner'). It is stored apart from the general phone label above.
            Return _lbl_Workflow_Default_CommunicationType_PhoneCP
        End Get
        Set(ByVal Value As Text)
            ' Stores the contact-person phone label. Giving both phone labels the same text
            ' requires two separate writes.
            _lbl_Workflow_Default_CommunicationType_PhoneCP = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Voreinstellung Kommunikationsarten - Handy Ansprechpartner' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Default_CommunicationType_HandyCP() As Text
        Get
            ' Label caption for the mobile entry of the contact person.
            Return _lbl_Workflow_Default_CommunicationType_HandyCP
        End Get
        Set(ByVal Value As Text)
            ' Overwrites the contact-person mobile label, with no validation.
            _lbl_Workflow_Default_CommunicationType_HandyCP = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Voreinstellung Kommunikationsarten - Telefax Ansprechpartner' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Default_CommunicationType_FaxCP() As Text
        Get
            ' Label caption for the fax entry of the contact person.
            Return _lbl_Workflow_Default_CommunicationType_FaxCP
        End Get
        Set(ByVal Value As Text)
            ' Assigns the contact-person fax label. The general fax label stays unchanged.
            _lbl_Workflow_Default_CommunicationType_FaxCP = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Voreinstellung Kommunikationsarten - E-Mail Ansprechpartner' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Default_CommunicationType_EMailCP() As Text
        Get
            ' Label caption for the e-mail entry of the contact person.
            Return _lbl_Workflow_Default_CommunicationType_EMailCP
        End Get
        Set(ByVal Value As Text)
            ' Stores the contact-person e-mail label as given.
            _lbl_Workflow_Default_CommunicationType_EMailCP = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Voreinstellung Kommunikationsarten - Internet Ansprechpartner' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Default_CommunicationType_InternetCP() As Text
        Get
            ' Label caption for the internet entry of the contact person. It closes the list of
            ' ten channel labels in this region.
            Return _lbl_Workflow_Default_CommunicationType_InternetCP
        End Get
        Set(ByVal Value As Text)
            ' Writes the contact-person internet label. After this point the region switches from
            ' label captions to textbox captions.
            _lbl_Workflow_Default_CommunicationType_InternetCP = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Voreinstellung Kommunikationsarten - Telefon' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Default_CommunicationType_Phone() As Text
        Get
            ' Textbox caption for the phone channel. This is the first of ten textbox captions
            ' that mirror the label captions above, one for each channel and CP variant.
            Return _txt_Workflow_Default_CommunicationType_Phone
        End Get
        Set(ByVal Value As Text)
            ' Stores the phone textbox caption. Its label counterpart,
            ' lbl_Workflow_Default_CommunicationType_Phone, keeps its own value.
            _txt_Workflow_Default_CommunicationType_Phone = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Voreinstellung Kommunikationsarten - Handy' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Default_CommunicationType_Handy() As Text
        Get
            ' Textbox caption for the mobile channel, returned unchanged from its backing field.
            Return _txt_Workflow_Default_CommunicationType_Handy
        End Get
        Set(ByVal Value As Text)
            ' Assigns the mobile textbox caption without any checks.
            _txt_Workflow_Default_CommunicationType_Handy = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Voreinstellung Kommunikationsarten - Telefax' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Default_CommunicationType_Fax() As Text
        Get
            ' Textbox caption for the fax channel.
            Return _txt_Workflow_Default_CommunicationType_Fax
        End Get
        Set(ByVal Value As Text)
            ' Overwrites the fax textbox caption. A repeated assignment with the same value leaves
            ' the same state.
            _txt_Workflow_Default_CommunicationType_Fax = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Voreinstellung Kommunikationsarten - E-Mail' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Default_CommunicationType_EMail() As Text
        Get
            ' Textbox caption for the e-mail channel.
            Return _txt_Workflow_Default_CommunicationType_EMail
        End Get
        Set(ByVal Value As Text)
            ' Stores the e-mail textbox caption. No format or address check is applied here,
            ' because the value is a caption, not user data.
            _txt_Workflow_Default_CommunicationType_EMail = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Voreinstellung Kommunikationsarten - Internet' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Default_CommunicationType_Internet() As Text
        Get
            ' Textbox caption for the internet channel.
            Return _txt_Workflow_Default_CommunicationType_Internet
        End Get
        Set(ByVal Value As Text)
            ' Writes the internet textbox caption.
            _txt_Workflow_Default_CommunicationType_Internet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Voreinstellung Kommunikationsarten - Telefon Ansprechpartner' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Default_CommunicationType_PhoneCP() As Text
        Get
            ' Textbox caption for the contact person's phone entry, kept apart from the general
            ' phone textbox caption.
            Return _txt_Workflow_Default_CommunicationType_PhoneCP
        End Get
        Set(ByVal Value As Text)
            ' Stores the contact-person phone textbox caption.
            _txt_Workflow_Default_CommunicationType_PhoneCP = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Voreinstellung Kommunikationsarten - Handy Ansprechpartner' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Default_CommunicationType_HandyCP() As Text
        Get
            ' Textbox caption for the contact person's mobile entry.
            Return _txt_Workflow_Default_CommunicationType_HandyCP
        End Get
        Set(ByVal Value As Text)
            ' Assigns the contact-person mobile textbox caption.
            _txt_Workflow_Default_CommunicationType_HandyCP = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Voreinstellung Kommunikationsarten - Telefax Ansprechpartner' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Default_CommunicationType_FaxCP() As Text
        Get
            ' Textbox caption for the contact person's fax entry.
            Return _txt_Workflow_Default_CommunicationType_FaxCP
        End Get
        Set(ByVal Value As Text)
            ' Overwrites the contact-person fax textbox caption.
            _txt_Workflow_Default_CommunicationType_FaxCP = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Voreinstellung Kommunikationsarten - E-Mail Ansprechpartner' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Default_CommunicationType_EMailCP() As Text
        Get
            ' Textbox caption for the contact person's e-mail entry.
            Return _txt_Workflow_Default_CommunicationType_EMailCP
        End Get
        Set(ByVal Value As Text)
            ' Stores the contact-person e-mail textbox caption.
            _txt_Workflow_Default_CommunicationType_EMailCP = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Voreinstellung Kommunikationsarten - Internet Ansprechpartner' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Default_CommunicationType_InternetCP() As Text
        Get
            ' Textbox caption for the contact person's internet entry. It is the last of the ten
            ' textbox captions in the communication-type block.
            Return _txt_Workflow_Default_CommunicationType_InternetCP
        End Get
        Set(ByVal Value As Text)
            ' Writes the contact-person internet textbox caption. Each of the twenty captions in
            ' this region can be changed on its own, in any order.
            _txt_Workflow_Default_CommunicationType_InternetCP = Value
        End Set
    End Property

#End Region


#Region "Workflow - User - Zeiterfassung"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Zeiterfassung - In Kombination - Überschrift' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_TimeTracking_InCombination_Headline() As Text
        Get
            ' Headline label for the time-tracking combination options. The two captions that
            ' follow (WithOP and WithVoIP) sit under this headline but are stored separately.
            Return _lbl_Workflow_User_TimeTracking_InCombination_Headline
        End Get
        Set(ByVal Value As Text)
            ' Sets only the headline text; the option captions beneath it are unaffected.
            _lbl_Workflow_User_TimeTracking_InCombination_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Zeiterfassung - In Kombination - mit extranet.example' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_TimeTracking_InCombination_WithOP() As Text
        Get
            ' Label caption for combining time tracking with an external system, as named in the
            ' Description attribute. The property name uses the suffix WithOP.
            Return _lbl_Workflow_User_TimeTracking_InCombination_WithOP
        End Get
        Set(ByVal Value As Text)
            ' Stores that combination caption without validation.
            _lbl_Workflow_User_TimeTracking_InCombination_WithOP = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Zeiterfassung - In Kombination - mit VoIP' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_TimeTracking_InCombination_WithVoIP() As Text
        Get
            ' Label caption for combining time tracking with VoIP.
            Return _lbl_Workflow_User_TimeTracking_InCombination_WithVoIP
        End Get
        Set(ByVal Value As Text)
            ' Overwrites the VoIP combination caption.
            _lbl_Workflow_User_TimeTracking_InCombination_WithVoIP = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Tab-Page Label ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Zeiterfassung' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property tab_Workflow_User_TimeTracking_General() As String
        Get
            ' Unlike its neighbours, this property is typed String, not Text, so callers receive
            ' the tab-page caption directly as a string. The Content serialization attribute is
            ' applied to it in the same way as to the Text properties.
            Return _tab_Workflow_User_TimeTracking_General
        End Get
        Set(ByVal Value As String)
            ' Assigns the tab caption string. Nothing is an accepted value and is returned as such
            ' by the getter.
            _tab_Workflow_User_TimeTracking_General = Value
        End Set
    End Property

#End Region


#Region "Workflow - User - KanBan"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - KanBan - Überschrift' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_KanBan_Default_Headline() As Text
        Get
            ' Headline label for the KanBan defaults. The KanBan region adds separate headlines
            ' for background, working steps and KanBan cards, each in its own field.
            Return _lbl_Workflow_User_KanBan_Default_Headline
        End Get
        Set(ByVal Value As Text)
            ' Sets the main KanBan headline only; the sub-headlines keep their values.
            _lbl_Workflow_User_KanBan_Default_Headline = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - KanBan - Hintergrund - Überschrift' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_KanBan_Background_Headline() As Text
        Get
            ' Headline label for the KanBan background section. It groups the image and colour
            ' captions further down.
            Return _lbl_Workflow_User_KanBan_Background_Headline
        End Get
        Set(ByVal Value As Text)
            ' Stores the background headline text.
            _lbl_Workflow_User_KanBan_Background_Headline = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - KanBan - Arbeitsschritte - Überschrift' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_KanBan_WorkingSteps_Headline() As Text
        Get
            ' Headline label for the KanBan working-steps section.
            Return _lbl_Workflow_User_KanBan_WorkingSteps_Headline
        End Get
        Set(ByVal Value As Text)
            ' Overwrites the working-steps headline.
            _lbl_Workflow_User_KanBan_WorkingSteps_Headline = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - KanBan - KanBan-Karte - Überschrift' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_KanBan_KanBanSteps_Headline() As Text
        Get
            ' Headline label for the KanBan card section (Description: 'KanBan-Karte'), although
            ' the property name says KanBanSteps.
            Return _lbl_Workflow_User_KanBan_KanBanSteps_Headline
        End Get
        Set(ByVal Value As Text)
            ' Stores the card-section headline.
            _lbl_Workflow_User_KanBan_KanBanSteps_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - KanBan - Anzeige Interval' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_KanBan_ShowInterval() As Text
        Get
            ' Label caption for the KanBan display interval. The matching textbox caption is
            ' txt_Workflow_User_KanBan_ShowInterval at the end of this region.
            Return _lbl_Workflow_User_KanBan_ShowInterval
        End Get
        Set(ByVal Value As Text)
            ' Assigns the interval label caption only; the textbox caption is left as it was.
            _lbl_Workflow_User_KanBan_ShowInterval = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - KanBan - Standard-KanBan' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_KanBan_DefaultKanBan() As Text
        Get
            ' Label caption for choosing the default KanBan board.
            Return _lbl_Workflow_User_KanBan_DefaultKanBan
        End Get
        Set(ByVal Value As Text)
            ' Overwrites the default-board label caption.
            _lbl_Workflow_User_KanBan_DefaultKanBan = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - KanBan - Hintergrund - Bild' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_KanBan_Background_Image() As Text
        Get
            ' Label caption for the background image option.
            Return _lbl_Workflow_User_KanBan_Background_Image
        End Get
        Set(ByVal Value As Text)
            ' Stores the background image label text.
            _lbl_Workflow_User_KanBan_Background_Image = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - KanBan - Hintergrund - Farbe 1' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_KanBan_Background_Color1() As Text
        Get
            ' Label caption for the first background colour. Together with Color2 and the single
            ' Background_Color below, three independent background-colour captions exist here.
            Return _lbl_Workflow_User_KanBan_Background_Color1
        End Get
        Set(ByVal Value As Text)
            ' Assigns the first background-colour caption. The second colour and the single-colour
            ' caption are not affected.
            _lbl_Workflow_User_KanBan_Background_Color1 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - KanBan - Hintergrund - Farbe 2' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_KanBan_Background_Color2() As Text
        Get
            ' Label caption for the second background colour.
            Return _lbl_Workflow_User_KanBan_Background_Color2
        End Get
        Set(ByVal Value As Text)
            ' Stores the second background-colour caption.
            _lbl_Workflow_User_KanBan_Background_Color2 = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - KanBan - Hintergrund - Farbe' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_KanBan_Background_Color() As Text
        Get
            ' Label caption for a single background colour, kept in its own field apart from
            ' Color1 and Color2.
            Return _lbl_Workflow_User_KanBan_Background_Color
        End Get
        Set(ByVal Value As Text)
            ' Overwrites the single background-colour caption.
            _lbl_Workflow_User_KanBan_Background_Color = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - KanBan - Rahmen - Farbe' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_KanBan_Frame_Color() As Text
        Get
            ' Label caption for the frame colour of the KanBan view.
            Return _lbl_Workflow_User_KanBan_Frame_Color
        End Get
        Set(ByVal Value As Text)
            ' Stores the frame-colour caption.
            _lbl_Workflow_User_KanBan_Frame_Color = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes ein.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - KanBan - Anzeige Interval' ein.") _
    > _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_User_KanBan_ShowInterval() As Text
        Get
            ' Textbox caption for the display interval. It is the textbox partner of
            ' lbl_Workflow_User_KanBan_ShowInterval, and the two are read and written
            ' independently.
            Return _txt_Workflow_User_KanBan_ShowInterval
        End Get
        Set(ByVal Value As Text)
            ' Assigns the interval textbox caption. Like every setter here it only replaces the
            ' field and triggers nothing else.
            _txt_Workflow_User_KanBan_ShowInterval = Value
        End Set
    End Property

#End Region


End Class
