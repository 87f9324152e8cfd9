' Declares caption and message slots on LanguageOptions_English for the customer and distributor
' additional-info forms, in a form a property grid or designer can edit and persist. Each member
' is an auto-implemented property overriding one in LanguageOptions, so code reading through a
' LanguageOptions reference reaches the value held here. The System.ComponentModel attributes only
' shape editing: Category sets the heading, Description supplies the German help text, and
' DesignerSerializationVisibility.Content has the designer serializer write the assigned object's
' contents rather than the object itself. Nothing here assigns values, so each property stays
' Nothing until set elsewhere.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region " Form (Main_Customer_AdditionalInfo) "

    ''' <summary>
    ''' Every property in this region repeats the same Category string, and that exact string is
    ''' what places them together under one heading in a categorized property grid. A member whose
    ''' string differed by even one character would appear under a heading of its own.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Online-Passwort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Customer_AdditionalInfo_OnlinePassword As Text
    ''' <summary>
    ''' An auto-implemented property marked Overrides gets its own backing field in this class. Any
    ''' read or write through a LanguageOptions variable is dispatched here, not to a field in the
    ''' base class.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Online-Zugang' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Customer_AdditionalInfo_OnlineEMail As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Benutzerrechte' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Customer_AdditionalInfo_OnlineUserAuthorisation As Text

    ''' <summary>
    ''' The blank lines only group related captions for the reader. They have no effect on the
    ''' compiled type or on the order the grid shows.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Customer_AdditionalInfo_EDIHeadline As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Kennung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Customer_AdditionalInfo_EDIIdentifier As Text

    ''' <summary>
    ''' The three EDI version captions differ only in the message type named at the end of the
    ''' property name and description. Like the other caption members they are typed Text, whereas
    ''' the two msg members at the end of the region are String.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Version INVOIC' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Customer_AdditionalInfo_EDIVersionINVOIC As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Version ORDERS' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Customer_AdditionalInfo_EDIVersionOrders As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - EDI-Version ORDERSP' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Customer_AdditionalInfo_EDIVersionOrdersP As Text

    ''' <summary>
    ''' The Ebay headline is a caption of its own, separate from the buyer-ID label below, so the
    ''' two can be worded independently.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Ebay-Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Customer_AdditionalInfo_EbayHeadline As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Ebay-Käufer-ID' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Customer_AdditionalInfo_EbayBuyerId As Text

    ''' <summary>
    ''' A Description can be any constant expression. This one is a single long literal, while the
    ''' msg members below join two literals with vbCrLf so that their help text spans two lines.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Veränderte Preise aus Belege als Sonderkondition übernehmen/abändern' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Customer_AdditionalInfo_SetSpecialConditionFromDocumentPrice As Text

    ''' <summary>
    ''' From here on the descriptions speak of a text field rather than a label, but the declared
    ''' type stays Text. Both kinds of caption are therefore edited and serialized the same way.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kunden-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_CustomerNumber As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Debitoren-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_DebitorNumber As Text

    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kategorie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_Category As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kunden-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_CustomerType As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kunde seit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_CustomerSince As Text

    ''' <summary>
    ''' Group, Trade and CustomerIdentifier follow the same pattern: one overriding Text property
    ''' per field caption, and no logic of its own.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kunden-Gruppe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_Group As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Branche' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_Trade As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kunden-Kennung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_CustomerIdentifier As Text

    ''' <summary>
    ''' Tour, TourSort and Distance only hold the wording shown for those fields. Nothing here
    ''' constrains what the fields themselves accept.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Tour' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_Tour As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Tour-Sortierung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_TourSort As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Entfernung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_Distance As Text

    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kontakt-Rhythmus' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_ContactFrequency As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Kontakt-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_ContactInfo As Text

    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Verkaufs-Fläche' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_SalesArea As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Einzugsgebiet' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_TradingArea As Text

    ''' <summary>
    ''' The lock-information caption is a caption like any other here. Whatever locking it refers to
    ''' is not handled by this class.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Sperr-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_CustomerLockInfo As Text

    ''' <summary>
    ''' Other1, Other2 and Other3 carry identical Description text, so in the grid's help pane only
    ''' the numeric suffix of the property name tells them apart.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Sonstige Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_Other1 As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Sonstige Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_Other2 As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Sonstige Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_Other3 As Text

    ''' <summary>
    ''' The header and footer captions belong to the document text fields. Their descriptions write
    ''' the form name without the hyphen used elsewhere, which has no effect on grouping, because
    ''' grouping uses only the Category string.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Zusatz - Beleg-Kopftext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_DocumentTextHeader As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Zusatz - Beleg-Fußtext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_DocumentTextFooter As Text

    ''' <summary>
    ''' This holds the caption of the online password field, a label string for translation, not a
    ''' password value.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Zusatz - Online-Zugang Password' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_OnlinePassword As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Zusatz - Online-Zugang E-Mail Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_OnlineEMailAddress As Text

    ''' <summary>
    ''' The field caption for the EDI identifier is a separate property from the label caption
    ''' lbl_Main_Customer_AdditionalInfo_EDIIdentifier, so changing one does not change the other.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden Zusatz - EDI-Kennung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_EDIIdentifier As Text
    ''' <summary>
    ''' Like the EDI pair above, this field caption and the label caption
    ''' lbl_Main_Customer_AdditionalInfo_EbayBuyerId are independent properties, so the two can be
    ''' translated differently.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunden-Zusatz - Ebay-Käufer-ID' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Customer_AdditionalInfo_EbayBuyerId As Text

    ''' <summary>
    ''' The two radio-button captions name the alternatives of the customer identifier choice,
    ''' Trader and Consumer. Each is its own Text property, so each has its own wording.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Kunden-Zusatz - Kunde-Kennung - Händler (gewerblich)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Main_Customer_AdditionalInfo_CustomerIdentifier_Trader As Text
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Haupt - Kunden-Zusatz - Kunde-Kennung - Endverbraucher (privat)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Main_Customer_AdditionalInfo_CustomerIdentifier_Consumer As Text

    ''' <summary>
    ''' Unlike the captions, the msg members are plain String. Their two-line help text tells the
    ''' editor that #return# stands for a line break. This class performs no such substitution, so
    ''' any replacement happens where the message is shown.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Nachricht für 'Kunden-Nummer - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Customer_AdditionalInfo_DoubleRecord_CustomerNumber As String
    ''' <summary>
    ''' Pairs with the customer-number message above: that one is for a duplicate customer number
    ''' and this one for a duplicate debitor number, and both follow the same #return# convention.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo")>
    <Description("Hier geben Sie die Nachricht für 'Debitor-Nummer - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Main_Customer_AdditionalInfo_DoubleRecord_DebitorNumber As String

#End Region

#Region " Form (Main_Distributor_AdditionalInfo) "

    ''' <summary>
    ''' Opens a second category, Main_Distributor_AdditionalInfo, so these members appear under
    ''' their own heading in the grid. This member is typed TextType rather than Text, and whatever
    ''' that changes for editing or serialization is decided by those two types, not here.
    ''' </summary>
    <Category("Main_Distributor_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Lieferant-Zusatz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Main_Distributor_AdditionalInfo As TextType
    ''' <summary>
    ''' Because the class is Partial, other declarations of LanguageOptions_English can add members
    ''' to the same compiled type. The full set of overrides is the union of all those declarations.
    ''' </summary>
    <Category("Main_Distributor_AdditionalInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Lieferanten-Zusatz - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Distributor_AdditionalInfo_Headline As Text

#End Region

End Class
