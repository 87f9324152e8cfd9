' Declares part of the LanguageOptions class as a set of overridable text properties for
' address-import and agent screens: label captions, text-box captions, button captions and message
' strings. Every property carries a Category attribute, which a property grid uses to group
' entries, and a German Description attribute that the grid shows as the editing hint. Most are
' auto-implemented, so they hold Nothing until assigned and a derived class can override them. Two
' have explicit bodies: one passes values straight to a private field, the other ignores Nothing
' on assignment. The class implements iLanguage_KanBan, but none of the members here carry an
' Implements clause.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main_Address_Interface"

    ''' <summary>
    ''' The four message strings of this region are auto-implemented String properties, so reading
    ''' one before anything has assigned it yields Nothing; Content visibility tells the designer
    ''' serializer to write out what the property contains.
    ''' </summary>
    <Category("Main_Address_Interface")>
        <Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - EMailCP-Type - fehlender Eintrag für EMail Ansprechpartner' ein.")>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Overridable Property msg_Main_Address_Interface_MissingEMailCPType As String
        <Category("Main_Address_Interface")>
        <Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - InternetCP-Type - fehlender Eintrag für Internet Ansprechpartner' ein.")>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Overridable Property msg_Main_Address_Interface_MissingInternetCPType As String
        ''' <summary>
        ''' The name speaks of a missing state, but the Description ties the message to the
        ''' telephone type and a missing country entry; editors in a property grid see only that
        ''' wording.
        ''' </summary>
        <Category("Main_Address_Interface")>
        <Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - Telefon-Type - fehlender Eintrag für Land' ein.")>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Overridable Property msg_Main_Address_Interface_MissingState As String
        ''' <summary>
        ''' Unlike the three Missing messages, this one is a progress notice for the step where
        ''' address data is prepared for import, according to its Description.
        ''' </summary>
        <Category("Main_Address_Interface")>
        <Description("Hier geben Sie die Nachricht für 'Daten-Schnittstelle - bereite Adress-Daten für den Import vor...' ein.")>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public Overridable Property msg_Main_Address_Interface_ImportPrepareInfo As String

    ''' <summary>
    ''' Gibt die Beschriftung für das Import-Formular im Bereich Adressen-Import an.
    ''' </summary>
    <Category("Main_Address_Interface")>
    <Description("Hier geben Sie die Beschriftung für das Import-Formular im Bereich 'Adressen-Import' an.")>
    Public Overridable Property Form_MainAddressInterface_1Normal As String
        Get
            ' The getter and setter pass straight through to
            ' Form_MainAddressInterface_1Normal_Private with no check, so Nothing is stored and
            ' returned as given. This property has no DesignerSerializationVisibility attribute,
            ' so the default visibility applies.
            Return Form_MainAddressInterface_1Normal_Private
        End Get
        Set
            ' With an explicit body the compiler creates no backing field, so the value lives only
            ' in Form_MainAddressInterface_1Normal_Private; any code that writes that field
            ' directly changes what the getter returns.
            Form_MainAddressInterface_1Normal_Private = Value
        End Set
    End Property

#End Region

#Region "Main_Agent_AdditionalInfo"

    ''' <summary>
    ''' Label captions of the agent additional-info screen start here and are typed as Text rather
    ''' than String; Content visibility makes the designer serialize the members of the Text object
    ''' instead of the reference to it.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Überschrift' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_Headline As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Vertreter-Art' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_MainType As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Vertreter-Nummer' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_Number As Text
    ''' <summary>
    ''' A single label covers both password boxes, since its Description reads 'Passwort mit
    ''' Wiederholung'; the two matching text-box captions are txt_..._Password and
    ''' txt_..._PasswordResume below.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Passwort mit Wiederholung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_Password As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Passwort Aktualisierung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_PasswordToUpdate As Text
    ''' <summary>
    ''' PasswordToUpdate and PasswordToUpdateInfo form a caption plus its accompanying info text,
    ''' the same pattern as AccessToAllData and AccessToAllDataInfo further down.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Passwort Aktualisierung - Info' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_PasswordToUpdateInfo As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Eintritt-Datum' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_AgentSince As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Austritt-Datum' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_AgentTill As Text
    ''' <summary>
    ''' OtherInfo1, OtherInfo2 and OtherInfo3 share one Description word for word, so in a property
    ''' grid only the property name tells them apart; the same holds for their txt_ counterparts.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Sonstige Information' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_OtherInfo1 As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Sonstige Information' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_OtherInfo2 As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Sonstige Information' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_OtherInfo3 As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Kostenstelle' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_CostCentre As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Software-Benutzer' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_SoftwareUser As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Zugriff auf alle Daten' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_AccessToAllData As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Zugriff auf alle Daten - Info' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_AccessToAllDataInfo As Text
    ''' <summary>
    ''' The name says SoftwareBackofficeUser while the Description speaks of a Kundenbetreuer;
    ''' translators see the Description, so keep the two in step when editing either.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Kundenbetreuer' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_SoftwareBackofficeUser As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Kundenbetreuer-Admin' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_SoftwareBackofficeAdmin As Text
    ''' <summary>
    ''' Label for the e-mail address used for two-factor authentication, per its Description;
    ''' txt_Main_Agent_AdditionalInfo_TFAMailAddress is the matching text-box caption.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Zwei Faktor Authentifizierung - Mailadresse' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_TFAMailAddress As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Medias - Gruppenleiter' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_Media_GroupManager As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Vertreter-Zusatzinformation - Medias - Vertriebsleiter' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_Agent_AdditionalInfo_Media_SalesManager As Text
    ''' <summary>
    ''' Text-box captions begin here and mirror many lbl_ entries by suffix, such as MainType,
    ''' Number, AgentSince and CostCentre; the pairing is by name only, so renaming one side does
    ''' not touch the other.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter-Zusatzinformation - Vertreter-Type' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Main_Agent_AdditionalInfo_MainType As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter-Zusatzinformation - Personal-Nummer (Anmeldung an Kasse)' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Main_Agent_AdditionalInfo_Number As Text
    ''' <summary>
    ''' Password and PasswordResume are the two entry boxes whose mismatch
    ''' msg_Main_Agent_AdditionalInfo_PasswordUnlike describes.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter-Zusatzinformation - Passwort' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Main_Agent_AdditionalInfo_Password As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter-Zusatzinformation - Wiederholung Passwort' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Main_Agent_AdditionalInfo_PasswordResume As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter-Zusatzinformation - Eintritt-Datum' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Main_Agent_AdditionalInfo_AgentSince As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter-Zusatzinformation - Austritt-Datum' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Main_Agent_AdditionalInfo_AgentTill As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter-Zusatzinformation - Sonstige Informationen' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Main_Agent_AdditionalInfo_OtherInfo1 As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter-Zusatzinformation - Sonstige Informationen' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Main_Agent_AdditionalInfo_OtherInfo2 As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter-Zusatzinformation - Sonstige Informationen' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Main_Agent_AdditionalInfo_OtherInfo3 As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter-Zusatzinformation - Kostenstelle' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Main_Agent_AdditionalInfo_CostCentre As Text
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Vertreter-Zusatzinformation - Zwei Faktor Authentifizierung - Mailadresse' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Main_Agent_AdditionalInfo_TFAMailAddress As Text

    ''' <summary>
    ''' The buttons in this file use TextType rather than Text. This one has an explicit body that
    ''' stores into _btn_Main_Agent_AdditionalInfo, a field the class itself declares, since no
    ''' automatic backing field is created for expanded properties.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
        <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Vertreter-Zusatz' ein.")> _
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Main_Agent_AdditionalInfo As TextType
        Get
            ' Returns whatever the field holds; if no non-Nothing value has ever been assigned
            ' through the setter, that is the field's initial value.
            Return _btn_Main_Agent_AdditionalInfo
        End Get
        Set(value As TextType)
            ' Assignments of Nothing are dropped silently: after setting caption A and then
            ' Nothing, the getter still returns A. So neither a deserializer nor a caller can
            ' clear the caption through this property, and there is no way to reset it to Nothing
            ' here.
            If IsNothing(value) = False Then _btn_Main_Agent_AdditionalInfo = value
        End Set
    End Property


    ''' <summary>
    ''' The Description tells editors that #return# stands for a line break; the property stores the
    ''' text unchanged, with no substitution performed here.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Nachricht für 'Vertreter-Zusatzinformation - Löschen' ein." & vbNewLine &
     "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Main_Agent_AdditionalInfo_Delete As String
    ''' <summary>
    ''' Message text for an agent number that already exists; it is only text, and this property
    ''' performs no uniqueness check of its own.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Nachricht für 'Vertreter-Nummer - Bereits Vorhanden' ein." & vbNewLine &
     "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Main_Agent_AdditionalInfo_DoubleRecord_AgentNumber As String

    ''' <summary>
    ''' Message for a password repetition that differs from the password, matching the Password and
    ''' PasswordResume text boxes above.
    ''' </summary>
    <Category("Main_Agent_AdditionalInfo")> _
    <Description("Hier geben Sie die Nachricht für 'Vertreter - Passwort-Wiederholung stimmt nicht überein' ein." & vbNewLine &
     "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Main_Agent_AdditionalInfo_PasswordUnlike As String

#End Region

#Region "Hauptdaten-Schaltflächen-Aktion"

    ''' <summary>
    ''' Regions only fold code in the editor, while a property grid groups by Category, so these
    ''' buttons appear under Main_Agreement regardless of the region name around them.
    ''' </summary>
    <Category("Main_Agreement")> _
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'VertragsDaten' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Main_Agreement As TextType
    ''' <summary>
    ''' It shares its Description with btn_Main_Agreement, so only the _CA suffix in the name
    ''' separates the two in a property grid.
    ''' </summary>
    <Category("Main_Agreement")> _
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'VertragsDaten' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Main_Agreement_CA As TextType

#End Region

#Region "Hauptdaten-Aktien-Schaltflächen-Aktion"

    ''' <summary>
    ''' An auto-implemented TextType property grouped under Main_BriefCase; like the other auto
    ''' properties it starts as Nothing and accepts Nothing on assignment, unlike
    ''' btn_Main_Agent_AdditionalInfo.
    ''' </summary>
    <Category("Main_BriefCase")> _
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'MBA-Listung bei Objekt' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_MainObject_Agreement_MBA_Listing As TextType

#End Region

End Class
