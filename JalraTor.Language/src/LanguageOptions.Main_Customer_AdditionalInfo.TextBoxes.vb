' Declares the caption slots for the main customer additional-info, agency and agent-info screens:
' text fields, radio buttons, buttons, a label and two duplicate-record messages. Each member is
' an Overridable property. Its Category attribute sets the property-grid heading it appears under,
' and its Description supplies the grid's help text. Content serialization visibility makes the
' designer write out the object's own contents rather than a reference to it. Most members are
' auto-properties that start as Nothing and accept Nothing. The agency button and the agent text
' field instead keep a private backing field and ignore Nothing on assignment. No member reads or
' depends on another, so each value is held independently.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "HauptModul"

    ''------------------------------------------------------------------------------------------------------------------
#Region "Main_Customer_AdditionalInfo"

    ''' <summary>
    ''' As an auto-property, it gets a hidden backing field from the compiler that starts as
    ''' Nothing. Its setter stores whatever it receives, including Nothing, so any reader of these
    ''' captions must allow for an unassigned value. Overridable lets a derived class replace both
    ''' accessors, for example to always return a fixed caption.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Branche' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_Trade As Text

    ''' <summary>
    ''' The Category string must match the other members character for character to land under the
    ''' same grid heading. A different spelling silently creates a separate group.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kunden-Kennung' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_CustomerIdentifier As Text

    <Category("Main_Customer_AdditionalInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Tour' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_Tour As Text

    ''' <summary>
    ''' The tour sort-order caption is stored apart from the Tour caption, so changing one leaves
    ''' the other as it was.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Tour-Sortierung' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_TourSort As Text

    <Category("Main_Customer_AdditionalInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Entfernung' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_Distance As Text

    <Category("Main_Customer_AdditionalInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kontakt-Rhythmus' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_ContactFrequency As Text

    <Category("Main_Customer_AdditionalInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kontakt-Information' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_ContactInfo As Text

    ''' <summary>
    ''' SalesArea is the general sales-area caption. The covered and other-area variants further
    ''' down are separate properties with their own values.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Verkaufs-Fläche' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_SalesArea As Text

    <Category("Main_Customer_AdditionalInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Einzugsgebiet' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_TradingArea As Text

    <Category("Main_Customer_AdditionalInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Sperr-Information' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_CustomerLockInfo As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kontaktsperr-Information' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_CustomerContactLockInfo As Text

    ''' <summary>
    ''' Other1, Other2 and Other3 share an identical Description. In the property grid, their help
    ''' text therefore reads the same, and only the property name tells them apart.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Sonstige Info' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_Other1 As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Sonstige Info' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_Other2 As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Sonstige Info' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_Other3 As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Referenz' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_Reference As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kundenbetreuer' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_BackofficeUser As Text

    ''' <summary>
    ''' Here and in the next few Descriptions, 'Kunden Zusatz' lacks the hyphen used elsewhere. That
    ''' only changes the help text shown; the Category, and so the grouping, is unchanged.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Zusatz - Beleg-Kopftext' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_DocumentTextHeader As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Zusatz - Beleg-Fußtext' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_DocumentTextFooter As Text

    ''' <summary>
    ''' The value is the caption displayed for the online-access password field, a Text like its
    ''' neighbours, and not a password itself.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Zusatz - Online-Zugang Password' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_OnlinePassword As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Zusatz - Online-Zugang E-Mail Adresse' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_OnlineEMailAddress As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Zusatz - EDI-Kennung' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_EDIIdentifier As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Ebay-Käufer-ID' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_EbayBuyerId As Text

    ''' <summary>
    ''' Like every caption here, this one is typed as Text. Any formatting or extra data that a Text
    ''' instance carries travels with it when the designer serializes the contents.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - X-Rechnung - Leitweg-ID' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_XBillWayId As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Eröffnungsdatum' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_OpeningDate As Text

    ''' <summary>
    ''' The SalesAera names are spelled as they stand. Designer serialization writes values under
    ''' the property name, so renaming one would stop previously serialized data from binding to it.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Verkaufsfläche-Überdacht' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_SalesAeraCovered As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Sonstige Fläche 1' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_SalesAeraOther1 As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Sonstige Fläche 2' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_SalesAeraOther2 As Text

    ''' <summary>
    ''' Captions for the EDI mail recipient field and for the file/mail transfer radio buttons below
    ''' are separate values. Nothing here keeps their wording consistent.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - EDI-Übermittlung per Mail - E-Mail Empfänger' ein.")>
    Public Overridable Property txt_Main_Customer_AdditionalInfo_EDITransferMailAddress As Text

    ''' <summary>
    ''' Trader and Consumer are the captions for the two options of the customer-identifier radio
    ''' choice. Only their text is held here, not which option is selected.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Kunden-Zusatz - Kunde-Kennung - Händler (gewerblich)' ein.")>
    Public Overridable Property rad_Main_Customer_AdditionalInfo_CustomerIdentifier_Trader As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Kunden-Zusatz - Kunde-Kennung - Endverbraucher (privat)' ein.")>
    Public Overridable Property rad_Main_Customer_AdditionalInfo_CustomerIdentifier_Consumer As Text

    ''' <summary>
    ''' Together with the next two properties, this supplies the captions of a three-option choice:
    ''' No, Yes with request, Yes without request. Each option has its own independent caption.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Kunden-Zusatz - Veränderte Preise aus Belege als Sonderkondition übernehmen/abändern - Nein' ein.")>
    Public Overridable Property rad_Main_Customer_AdditionalInfo_CustomerIdentifier_SetSpecialConditionFromDocumentPrice_No As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Kunden-Zusatz - Veränderte Preise aus Belege als Sonderkondition übernehmen/abändern - Ja - mit Abfrage' ein.")>
    Public Overridable Property rad_Main_Customer_AdditionalInfo_CustomerIdentifier_SetSpecialConditionFromDocumentPrice_YesWithRequest As Text

    <Category("Main_Customer_AdditionalInfo"),
       DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Kunden-Zusatz - Veränderte Preise aus Belege als Sonderkondition übernehmen/abändern - Ja - ohne Abfrage' ein.")>
    Public Overridable Property rad_Main_Customer_AdditionalInfo_CustomerIdentifier_SetSpecialConditionFromDocumentPrice_YesWithoutRequest As Text

    ''' <summary>
    ''' This member and the next use Category "RadioButton", so the grid lists them under a
    ''' RadioButton heading rather than Main_Customer_AdditionalInfo. The #Region directive has no
    ''' effect on that grouping.
    ''' </summary>
    <Category("RadioButton"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Kunde - Zusatzinformation - EDI Versand-Art - Datei' ein.")>
    Public Overridable Property rad_Main_Customer_AdditionalInfo_EDITransfer_File As Text

    <Category("RadioButton"),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Kunde - Zusatzinformation - EDI Versand-Art - E-Mail' ein.")>
    Public Overridable Property rad_Main_Customer_AdditionalInfo_EDITransfer_Mail As Text

    ''' <summary>
    ''' This message is typed as String rather than Text, so it holds the message body alone and
    ''' stays Nothing until assigned. Joining the Description with vbNewLine is allowed in an
    ''' attribute argument because vbNewLine is a constant, so the whole expression is a
    ''' compile-time constant.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Nachricht für 'Kunden-Nummer - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    Public Overridable Property msg_Main_Customer_AdditionalInfo_DoubleRecord_CustomerNumber As String

    ''' <summary>
    ''' The debitor-number message is kept apart from the customer-number one, so each duplicate
    ''' case can carry its own wording.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
   Description("Hier geben Sie die Nachricht für 'Debitor-Nummer - Bereits Vorhanden' ein." & vbNewLine &
                "Platzhalter #return# - für Umbruch")>
    Public Overridable Property msg_Main_Customer_AdditionalInfo_DoubleRecord_DebitorNumber As String

#End Region

'------------------------------------------------------------------------------------------------------------------
#Region "Main_Customer_AgencyAdditionalInfo"

    ''' <summary>
    ''' Starts as Nothing and is written only through the guarded setter below, so after its first
    ''' non-Nothing assignment it can never return to Nothing.
    ''' </summary>
    Private _btn_Main_Customer_AgencyAdditionalInfo As TextType

    ''' <summary>
    ''' Unlike the auto-properties above, this one keeps an explicit backing field so that its
    ''' setter can reject Nothing.
    ''' </summary>
    <Category("Main_Customer_AgencyAdditionalInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunden Handelsvertretung-Zusatz' ein.")>
    Public Overridable Property btn_Main_Customer_AgencyAdditionalInfo As TextType
        Get
            ' Returns the stored caption unchanged. Before any non-Nothing value has been
            ' assigned, this yields Nothing.
            Return _btn_Main_Customer_AgencyAdditionalInfo
        End Get
        Set(value As TextType)
            ' A Nothing assignment is silently ignored instead of clearing the caption. For
            ' example, setting caption A and then Nothing still reads back A. Deserialization or
            ' code that assigns Nothing to reset the value therefore leaves the previous caption
            ' in place.
            If value IsNot Nothing Then _btn_Main_Customer_AgencyAdditionalInfo = value
        End Set
    End Property

#End Region

    '------------------------------------------------------------------------------------------------------------------
#Region "Main_Customer_AgentInfo"

    ''' <summary>
    ''' Although it is a button like the agency button above, this is a plain auto-property.
    ''' Assigning Nothing clears it, which differs from the guarded agency button.
    ''' </summary>
    <Category("Main_Customer_AgentInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Vertreter-Info' ein.")>
    Public Overridable Property btn_Main_Customer_AgentInfo As TextType

    ''' <summary>
    ''' Category "Process" places this label under the Process heading in the grid, away from the
    ''' Main_Customer_AgentInfo group it sits beside in code.
    ''' </summary>
    <Category("Process"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Vertreter-Info - Standard - Beleg-Voreinstellung' ein.")>
    Public Overridable Property lbl_Main_Customer_AgentInfo_Standard As Text

    ''' <summary>
    ''' Backing field for the agent text-field caption. It starts as Nothing and is changed only by
    ''' the guarded setter, so it cannot be reset to Nothing once filled.
    ''' </summary>
    Private _txt_Main_Customer_AgentInfo_Agent As Text

    <Category("Main_Customer_AgentInfo"),
        DesignerSerializationVisibility(DesignerSerializationVisibility.Content),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Vertreterinfo - Vertreter' ein.")>
    Public Overridable Property txt_Main_Customer_AgentInfo_Agent As Text
        Get
            ' Hands back the stored caption directly. This is Nothing only while no non-Nothing
            ' value has ever been assigned.
            Return _txt_Main_Customer_AgentInfo_Agent
        End Get
        Set(value As Text)
            ' As with the agency button, a Nothing value leaves the current caption untouched.
            ' Setting caption B and then Nothing keeps B, so this caption cannot be cleared
            ' through the property.
            If value IsNot Nothing Then _txt_Main_Customer_AgentInfo_Agent = value
        End Set
    End Property

#End Region

#End Region

End Class
