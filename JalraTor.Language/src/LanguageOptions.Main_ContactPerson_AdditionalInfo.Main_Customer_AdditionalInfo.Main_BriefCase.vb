' Holds display texts for the partner main register as a set of read/write properties on the
' partial class LanguageOptions. The first group is plain strings for the brief case tab. The
' second is Text objects and list-view column headers for contact-person additional info. The
' third is a TextType button caption and Text labels for customer additional info. The Category
' and Description attributes from System.ComponentModel group and annotate the properties in a
' property grid. No property depends on another and no call order is needed. The only logic beyond
' storing and returning a backing field is the Nothing check in seven Text setters.
#Region "Imports"

Imports System.ComponentModel
Imports System.Runtime.CompilerServices

Imports System.Xml,
        System.Xml.Serialization

#End Region

Partial Public Class LanguageOptions

#Region "Main-Partner"

#Region "Main_BriefCase"

    ''' <summary>
    ''' Hauptregister-Partner => Register-Wiedervorlage-Mappen => Namen des Warenzugang-Ordner.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Main_BriefCase"),
    Description("Hier geben Sie den Namen des Warenzugang-Ordner an.")>
    Public Overridable Property Message_MainBriefInwardGoodsMovementFolderName As String
        Get
            ' Returns the stored string exactly as set, with no fallback, so a value never
            ' assigned reads as Nothing.
            Return Me._Message_MainBriefInwardGoodsMovementFolderName
        End Get
        Set(ByVal Value As String)
            ' Accepts any string, including Nothing and an empty string, and overwrites the
            ' previous value without checks.
            Me._Message_MainBriefInwardGoodsMovementFolderName = Value
        End Set
    End Property
    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic, so outside code reaches this field only
    ''' through the Overridable property, which a derived class may replace entirely.
    ''' </summary>
    Dim _Message_MainBriefInwardGoodsMovementFolderName As String

    ''' <summary>
    ''' Hauptregister-Partner => Register-Wiedervorlage-Mappen => Text für einen gelöschten Warenzugang.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Main_BriefCase"),
    Description("Hier geben Sie den Text für einen gelöschten Warenzugang an.")>
    Public Overridable Property Message_MainBriefCaseDeletedInwardGoodsMovementCaption As String
        Get
            ' Reads the caption that pairs with the folder-name property above; the two are stored
            ' separately, so changing one never affects the other.
            Return Me._Message_MainBriefCaseDeletedInwardGoodsMovementCaption
        End Get
        Set(ByVal Value As String)
            ' Nothing passes straight through, unlike the guarded Text setters further down, so
            ' this caption can be cleared.
            Me._Message_MainBriefCaseDeletedInwardGoodsMovementCaption = Value
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the deleted-item caption; it has no initializer in this declaration.
    ''' </summary>
    Dim _Message_MainBriefCaseDeletedInwardGoodsMovementCaption As String

    ''' <summary>
    ''' Hauptregister-Partner => Register-Wiedervorlage-Mappen => Namen des Ticket-Ordner.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Main_BriefCase"),
   Description("Hier geben Sie den Namen des Ticket-Ordner an.")>
    Public Overridable Property Message_MainBriefTicketFolderName As String
        Get
            ' Returns the folder name unchanged; any trimming or formatting for display happens in
            ' the code that reads it.
            Return Me._Message_MainBriefTicketFolderName
        End Get
        Set(ByVal Value As String)
            ' Overwrites without comparing to the old value, and no change notification is raised,
            ' so a UI bound to it is not told of the update.
            Me._Message_MainBriefTicketFolderName = Value
        End Set
    End Property
    ''' <summary>
    ''' Private backing field for the folder name.
    ''' </summary>
    Dim _Message_MainBriefTicketFolderName As String

    ''' <summary>
    ''' Hauptregister-Partner => Register-Wiedervorlage-Mappen => Text für ein gelöschtes Ticket.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Main_BriefCase"),
    Description("Hier geben Sie den Text für ein gelöschtes Ticket an.")>
    Public Overridable Property Message_MainBriefCaseDeletedTicketCaption As String
        Get
            ' Returns the caption for a deleted entry of this kind, the partner of the folder name
            ' above.
            Return Me._Message_MainBriefCaseDeletedTicketCaption
        End Get
        Set(ByVal Value As String)
            ' Plain assignment: storing an empty string or Nothing is allowed and replaces the
            ' earlier caption.
            Me._Message_MainBriefCaseDeletedTicketCaption = Value
        End Set
    End Property
    ''' <summary>
    ''' Private backing field; no other member shown here reads it.
    ''' </summary>
    Dim _Message_MainBriefCaseDeletedTicketCaption As String

    ''' <summary>
    ''' Hauptregister-Partner => Register-Wiedervorlage-Mappen => Namen des Verträge-Ordner.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Main_BriefCase"),
    Description("Hier geben Sie den Namen des Verträge-Ordner an.")>
    Public Overridable Property Message_MainBriefAgreementFolderName As String
        Get
            ' Same pattern as the other folder names: a straight read of the backing field.
            Return Me._Message_MainBriefAgreementFolderName
        End Get
        Set(ByVal Value As String)
            ' Each assignment replaces the string reference; String is immutable, so the caller
            ' cannot change the stored text afterwards.
            Me._Message_MainBriefAgreementFolderName = Value
        End Set
    End Property
    Dim _Message_MainBriefAgreementFolderName As String

    ''' <summary>
    ''' Hauptregister-Partner => Register-Wiedervorlage-Mappen => Text für ein gelöschte Verträge.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Main_BriefCase"),
    Description("Hier geben Sie den Text für ein gelöschte Verträge an.")>
    Public Overridable Property Message_MainBriefCaseDeletedAgreementCaption As String
        Get
            ' Returns the deleted-item caption for this folder kind.
            Return Me._Message_MainBriefCaseDeletedAgreementCaption
        End Get
        Set(ByVal Value As String)
            ' No validation is done here, so any length or content is kept.
            Me._Message_MainBriefCaseDeletedAgreementCaption = Value
        End Set
    End Property
    ''' <summary>
    ''' Private backing field for the caption.
    ''' </summary>
    Dim _Message_MainBriefCaseDeletedAgreementCaption As String

    ''' <summary>
    ''' Hauptregister-Partner => Register-Wiedervorlage-Mappen => Namen des Bankverbindungen-Ordner.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Main_BriefCase"),
    Description("Hier geben Sie den Namen des Bankverbindungen-Ordner an.")>
    Public Overridable Property Message_MainBriefBankConnectionFolderName As String
        Get
            ' Last folder-name pair of the brief case group; it reads back whatever was last
            ' assigned.
            Return Me._Message_MainBriefBankConnectionFolderName
        End Get
        Set(ByVal Value As String)
            ' Stores the value as given; Nothing is kept as Nothing.
            Me._Message_MainBriefBankConnectionFolderName = Value
        End Set
    End Property
    Dim _Message_MainBriefBankConnectionFolderName As String

    ''' <summary>
    ''' Hauptregister-Partner => Register-Wiedervorlage-Mappen => Text für ein gelöschte Bankverbindungen.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Main_BriefCase"),
    Description("Hier geben Sie den Text für ein gelöschte Bankverbindungen an.")>
    Public Overridable Property Message_MainBriefCaseDeletedBankConnectionCaption As String
        Get
            ' Returns the caption for a deleted entry in the bank-connection folder.
            Return Me._Message_MainBriefCaseDeletedBankConnectionCaption
        End Get
        Set(ByVal Value As String)
            ' Plain overwrite with no guard, consistent with every setter in this brief case
            ' group.
            Me._Message_MainBriefCaseDeletedBankConnectionCaption = Value
        End Set
    End Property
    ''' <summary>
    ''' Private backing field; it closes the eight brief case strings, all in the same
    ''' Main_BriefCase grid category.
    ''' </summary>
    Dim _Message_MainBriefCaseDeletedBankConnectionCaption As String

#End Region

#Region "Main_ContactPerson_AdditionalInfo"

#Region "Main_ContactPerson_AdditionalInfo_Category"

    ''' <summary>
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write the members
    ''' of the Text object rather than a new instance assignment. The Category string places this
    ''' property in the Main_ContactPerson_AdditionalInfo group together with the next six Text
    ''' properties.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Partner Zusatz - Kategorie des Ansprechpartners' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_ContactPerson_AdditionalInfo_Category As Text
        Get
            ' Returns the held Text reference itself, so changes a caller makes to the returned
            ' object's members show up in later reads.
            Return Me._txt_Main_ContactPerson_AdditionalInfo_Category
        End Get
        Set(ByVal Value As Text)
            ' Ignores Nothing. For example, if a Text was stored and then Nothing is assigned, the
            ' old Text stays and the getter still returns it. There is no way to clear this
            ' property through its setter.
            If Value Is Nothing = False Then Me._txt_Main_ContactPerson_AdditionalInfo_Category = Value
        End Set
    End Property
    ''' <summary>
    ''' Declared Private explicitly, unlike the Dim fields elsewhere; the effect is the same.
    ''' </summary>
    Private _txt_Main_ContactPerson_AdditionalInfo_Category As Text

#End Region

#Region "Main_ContactPerson_AdditionalInfo_ContactPersonType"

    ''' <summary>
    ''' Same category as the property above, so the grid lists them together.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Partner Zusatz - Ansprechpartner-Art' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_ContactPerson_AdditionalInfo_ContactPersonType As Text
        Get
            ' Returns the stored reference; before any non-Nothing assignment this is whatever the
            ' field holds, since the getter supplies no default.
            Return Me._txt_Main_ContactPerson_AdditionalInfo_ContactPersonType
        End Get
        Set(ByVal Value As Text)
            ' The same Nothing guard applies, so a Nothing assignment is a silent no-op rather
            ' than an error.
            If Value Is Nothing = False Then Me._txt_Main_ContactPerson_AdditionalInfo_ContactPersonType = Value
        End Set
    End Property
    ''' <summary>
    ''' Private backing field written only by the guarded setter.
    ''' </summary>
    Private _txt_Main_ContactPerson_AdditionalInfo_ContactPersonType As Text

#End Region

#Region "Main_ContactPerson_AdditionalInfo_ContactPersonSince"

    <Category("Main_ContactPerson_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Partner Zusatz - Ansprechpartner seit' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_ContactPerson_AdditionalInfo_ContactPersonSince As Text
        Get
            ' Straight read of the backing field.
            Return Me._txt_Main_ContactPerson_AdditionalInfo_ContactPersonSince
        End Get
        Set(ByVal Value As Text)
            ' Only a non-Nothing Text replaces the stored one; for example, two assignments A then
            ' Nothing leave A in place.
            If Value Is Nothing = False Then Me._txt_Main_ContactPerson_AdditionalInfo_ContactPersonSince = Value
        End Set
    End Property
    Private _txt_Main_ContactPerson_AdditionalInfo_ContactPersonSince As Text

#End Region

#Region "Main_ContactPerson_AdditionalInfo_Department"

    ''' <summary>
    ''' Fourth of the seven guarded Text properties in the Main_ContactPerson_AdditionalInfo
    ''' category.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Partner Zusatz - Abteilung des Ansprechpartners' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_ContactPerson_AdditionalInfo_Department As Text
        Get
            Return Me._txt_Main_ContactPerson_AdditionalInfo_Department
        End Get
        Set(ByVal Value As Text)
            ' The guard is written as "Is Nothing = False", which evaluates to True exactly when
            ' Value refers to an object.
            If Value Is Nothing = False Then Me._txt_Main_ContactPerson_AdditionalInfo_Department = Value
        End Set
    End Property
    Private _txt_Main_ContactPerson_AdditionalInfo_Department As Text

#End Region

#Region "Main_ContactPerson_AdditionalInfo_Function"

    <Category("Main_ContactPerson_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Partner Zusatz - Funktion des Ansprechpartners' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_ContactPerson_AdditionalInfo_Function As Text
        Get
            ' Returns the held Text object without copying it.
            Return Me._txt_Main_ContactPerson_AdditionalInfo_Function
        End Get
        Set(ByVal Value As Text)
            ' Rejects Nothing in the same way as its neighbours, so the stored value can only
            ' change to another object.
            If Value Is Nothing = False Then Me._txt_Main_ContactPerson_AdditionalInfo_Function = Value
        End Set
    End Property
    Private _txt_Main_ContactPerson_AdditionalInfo_Function As Text

#End Region

#Region "Main_ContactPerson_AdditionalInfo_DateOfBirth"

    <Category("Main_ContactPerson_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Partner Zusatz - Geburtstag des Ansprechpartners' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_ContactPerson_AdditionalInfo_DateOfBirth As Text
        Get
            ' Read of the birthday caption object as last stored.
            Return Me._txt_Main_ContactPerson_AdditionalInfo_DateOfBirth
        End Get
        Set(ByVal Value As Text)
            ' The Nothing check keeps an existing Text when a caller passes Nothing.
            If Value Is Nothing = False Then Me._txt_Main_ContactPerson_AdditionalInfo_DateOfBirth = Value
        End Set
    End Property
    Private _txt_Main_ContactPerson_AdditionalInfo_DateOfBirth As Text

#End Region

#Region "Main_ContactPerson_AdditionalInfo_PassNumber"

    <Category("Main_ContactPerson_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Partner Zusatz - Zugangs-Nummer (für einen geschützten Bereich)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_ContactPerson_AdditionalInfo_PassNumber As Text
        Get
            ' Last of the seven properties whose setters filter out Nothing.
            Return Me._txt_Main_ContactPerson_AdditionalInfo_PassNumber
        End Get
        Set(ByVal Value As Text)
            ' The same guard: a Nothing assignment leaves the field unchanged.
            If Value Is Nothing = False Then Me._txt_Main_ContactPerson_AdditionalInfo_PassNumber = Value
        End Set
    End Property
    Private _txt_Main_ContactPerson_AdditionalInfo_PassNumber As Text

#End Region

#Region "Main_ContactPerson_AdditionalInfo_PassWord"

    ''' <summary>
    ''' The Category string here is "ContactPerson AdditionalInfo", not
    ''' "Main_ContactPerson_AdditionalInfo". Because a property grid groups by the exact string,
    ''' this property and the next two appear under a separate heading.
    ''' </summary>
    <Category("ContactPerson AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ansprechpartner - Zusatz-Information - Passwort' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_ContactPerson_AdditionalInfo_PassWord As Text
        Get
            ' Returns whatever was last assigned, including Nothing.
            Return Me._txt_Main_ContactPerson_AdditionalInfo_PassWord
        End Get
        Set(ByVal Value As Text)
            ' This setter has no Nothing check, so assigning Nothing clears the stored Text and a
            ' later read returns Nothing.
            Me._txt_Main_ContactPerson_AdditionalInfo_PassWord = Value
        End Set
    End Property
    ''' <summary>
    ''' Dim makes this field Private, just like the explicitly Private fields above.
    ''' </summary>
    Dim _txt_Main_ContactPerson_AdditionalInfo_PassWord As Text

    ''' <summary>
    ''' Shares the "ContactPerson AdditionalInfo" category with the password property above.
    ''' </summary>
    <Category("ContactPerson AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ansprechpartner - Zusatz-Information - Passwort Wiederholung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_ContactPerson_AdditionalInfo_PassWordRepeat As Text
        Get
            Return Me._txt_Main_ContactPerson_AdditionalInfo_PassWordRepeat
        End Get
        Set(ByVal Value As Text)
            ' Unguarded: Nothing replaces the current value, which differs from the first seven
            ' Text setters.
            Me._txt_Main_ContactPerson_AdditionalInfo_PassWordRepeat = Value
        End Set
    End Property
    Dim _txt_Main_ContactPerson_AdditionalInfo_PassWordRepeat As Text

#End Region

#Region "Main_ContactPerson_AdditionalInfo_Other"

    ''' <summary>
    ''' Third and last property in the "ContactPerson AdditionalInfo" category.
    ''' </summary>
    <Category("ContactPerson AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ansprechpartner - Zusatz-Information - Sonstiges' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_ContactPerson_AdditionalInfo_Other As Text
        Get
            Return Me._txt_Main_ContactPerson_AdditionalInfo_Other
        End Get
        Set(ByVal Value As Text)
            ' Stores Nothing as given, so the "other" caption can be cleared.
            Me._txt_Main_ContactPerson_AdditionalInfo_Other = Value
        End Set
    End Property
    Dim _txt_Main_ContactPerson_AdditionalInfo_Other As Text

#End Region

#Region "Main_ContactPerson_AdditionalInfo_Category"

    ''' <summary>
    ''' List-view column header stored as a plain String rather than a Text object. Its category
    ''' names only this one property, so the grid shows it under its own heading.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo_Category"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Partner Zusatz - Kategorie' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ContactPerson_AdditionalInfo_Category As String
        Get
            Return Me._lsv_clm_Main_ContactPerson_AdditionalInfo_Category
        End Get
        Set(ByVal Value As String)
            ' No guard: any string, including Nothing, becomes the column header value.
            Me._lsv_clm_Main_ContactPerson_AdditionalInfo_Category = Value
        End Set
    End Property
    Dim _lsv_clm_Main_ContactPerson_AdditionalInfo_Category As String

#End Region

#Region "Main_ContactPerson_AdditionalInfo_ContactPersonType"

    ''' <summary>
    ''' Each column-header property from here to the password column has its own single-property
    ''' category.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo_ContactPersonType"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Partner Zusatz - Ansprechpartner-Art' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ContactPerson_AdditionalInfo_ContactPersonType As String
        Get
            Return Me._lsv_clm_Main_ContactPerson_AdditionalInfo_ContactPersonType
        End Get
        Set(ByVal Value As String)
            ' Overwrites the stored header text unconditionally.
            Me._lsv_clm_Main_ContactPerson_AdditionalInfo_ContactPersonType = Value
        End Set
    End Property
    Dim _lsv_clm_Main_ContactPerson_AdditionalInfo_ContactPersonType As String

#End Region

#Region "Main_ContactPerson_AdditionalInfo_ContactPersonSince"

    ''' <summary>
    ''' Column header for the "since" field; grouped alone by its category string.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo_ContactPersonSince"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Partner Zusatz- Ansprechpartner seit' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ContactPerson_AdditionalInfo_ContactPersonSince As String
        Get
            Return Me._lsv_clm_Main_ContactPerson_AdditionalInfo_ContactPersonSince
        End Get
        Set(ByVal Value As String)
            ' Plain assignment; nothing here checks for an empty header.
            Me._lsv_clm_Main_ContactPerson_AdditionalInfo_ContactPersonSince = Value
        End Set
    End Property
    Dim _lsv_clm_Main_ContactPerson_AdditionalInfo_ContactPersonSince As String

#End Region

#Region "Main_ContactPerson_AdditionalInfo_Department"

    ''' <summary>
    ''' Department column header, alone in its category.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo_Department"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Partner Zusatz - Abteilung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ContactPerson_AdditionalInfo_Department As String
        Get
            Return Me._lsv_clm_Main_ContactPerson_AdditionalInfo_Department
        End Get
        Set(ByVal Value As String)
            Me._lsv_clm_Main_ContactPerson_AdditionalInfo_Department = Value
        End Set
    End Property
    Dim _lsv_clm_Main_ContactPerson_AdditionalInfo_Department As String

#End Region

#Region "Main_ContactPerson_AdditionalInfo_Function"

    ''' <summary>
    ''' Function column header, alone in its category.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo_Function"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Partner Zusatz - Funktion' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ContactPerson_AdditionalInfo_Function As String
        Get
            Return Me._lsv_clm_Main_ContactPerson_AdditionalInfo_Function
        End Get
        Set(ByVal Value As String)
            Me._lsv_clm_Main_ContactPerson_AdditionalInfo_Function = Value
        End Set
    End Property
    Dim _lsv_clm_Main_ContactPerson_AdditionalInfo_Function As String

#End Region

#Region "Main_ContactPerson_AdditionalInfo_DateOfBirth"

    ''' <summary>
    ''' Birthday column header, alone in its category.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo_DateOfBirth"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Partner Zusatz - Geburtstag' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ContactPerson_AdditionalInfo_DateOfBirth As String
        Get
            Return Me._lsv_clm_Main_ContactPerson_AdditionalInfo_DateOfBirth
        End Get
        Set(ByVal Value As String)
            Me._lsv_clm_Main_ContactPerson_AdditionalInfo_DateOfBirth = Value
        End Set
    End Property
    Dim _lsv_clm_Main_ContactPerson_AdditionalInfo_DateOfBirth As String

#End Region

#Region "Main_ContactPerson_AdditionalInfo_PassNumber"

    ''' <summary>
    ''' The Description calls this column "PIN", while the property name uses PassNumber; code that
    ''' reads it uses the property name.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo_PassNumber"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Partner Zusatz - PIN' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ContactPerson_AdditionalInfo_PassNumber As String
        Get
            Return Me._lsv_clm_Main_ContactPerson_AdditionalInfo_PassNumber
        End Get
        Set(ByVal Value As String)
            Me._lsv_clm_Main_ContactPerson_AdditionalInfo_PassNumber = Value
        End Set
    End Property
    Dim _lsv_clm_Main_ContactPerson_AdditionalInfo_PassNumber As String

#End Region

#Region "Main_ContactPerson_AdditionalInfo_PassWord"

    ''' <summary>
    ''' First of three column-header properties sharing the category
    ''' Main_ContactPerson_AdditionalInfo_PassWord. The other two are ShopConnection and Other
    ''' below.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo_PassWord"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Partner Zusatz - Passwort' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ContactPerson_AdditionalInfo_PassWord As String
        Get
            Return Me._lsv_clm_Main_ContactPerson_AdditionalInfo_PassWord
        End Get
        Set(ByVal Value As String)
            Me._lsv_clm_Main_ContactPerson_AdditionalInfo_PassWord = Value
        End Set
    End Property
    Dim _lsv_clm_Main_ContactPerson_AdditionalInfo_PassWord As String

    ''' <summary>
    ''' Its category is Main_ContactPerson_AdditionalInfo_PassWord, so the grid lists it beside the
    ''' password column even though it describes a shop activation.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo_PassWord"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Partner Zusatz - Shop-Freischaltung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ContactPerson_AdditionalInfo_ShopConnection As String
        Get
            Return Me._lsv_clm_Main_ContactPerson_AdditionalInfo_ShopConnection
        End Get
        Set(ByVal Value As String)
            ' Stores the header string unchanged, Nothing included.
            Me._lsv_clm_Main_ContactPerson_AdditionalInfo_ShopConnection = Value
        End Set
    End Property
    Dim _lsv_clm_Main_ContactPerson_AdditionalInfo_ShopConnection As String

#End Region

#Region "Main_ContactPerson_AdditionalInfo_Other"

    ''' <summary>
    ''' Also placed in the Main_ContactPerson_AdditionalInfo_PassWord category, making three
    ''' properties in that group.
    ''' </summary>
    <Category("Main_ContactPerson_AdditionalInfo_PassWord"),
    Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Partner Zusatz - Sonstiges' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ContactPerson_AdditionalInfo_Other As String
        Get
            Return Me._lsv_clm_Main_ContactPerson_AdditionalInfo_Other
        End Get
        Set(ByVal Value As String)
            ' Plain overwrite of the "other" column header.
            Me._lsv_clm_Main_ContactPerson_AdditionalInfo_Other = Value
        End Set
    End Property
    Dim _lsv_clm_Main_ContactPerson_AdditionalInfo_Other As String

#End Region

#End Region

#Region "Main_Customer_AdditionalInfo"

    ''' <summary>
    ''' The button caption is typed TextType, while every label in this region is typed Text. Code
    ''' reading this property therefore gets a different type from its neighbours.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunden-Zusatz' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Customer_AdditionalInfo As TextType
        Get
            Return Me._btn_Main_Customer_AdditionalInfo
        End Get
        Set(ByVal Value As TextType)
            ' No Nothing check, so the button caption can be set to Nothing.
            Me._btn_Main_Customer_AdditionalInfo = Value
        End Set
    End Property
    Dim _btn_Main_Customer_AdditionalInfo As TextType

    ''' <summary>
    ''' First of fourteen Text label properties, all in the Main_Customer_AdditionalInfo category.
    ''' </summary>
    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_Headline As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Headline
        End Get
        Set(ByVal Value As Text)
            ' Unlike the contact-person Text setters, the customer label setters accept Nothing
            ' and store it.
            Me._lbl_Main_Customer_AdditionalInfo_Headline = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_Headline As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kunden-Nummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_CustomerNumber As Text
        Get
            ' Returns the stored Text reference directly.
            Return Me._lbl_Main_Customer_AdditionalInfo_CustomerNumber
        End Get
        Set(ByVal Value As Text)
            ' Replaces the label object; the previous one is no longer referenced by this class.
            Me._lbl_Main_Customer_AdditionalInfo_CustomerNumber = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_CustomerNumber As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Debitoren-Nummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_DebitorNumber As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_DebitorNumber
        End Get
        Set(ByVal Value As Text)
            ' Plain assignment with no Nothing check.
            Me._lbl_Main_Customer_AdditionalInfo_DebitorNumber = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_DebitorNumber As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kategorie' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_Category As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Category
        End Get
        Set(ByVal Value As Text)
            ' Overwrites the category label, Nothing included.
            Me._lbl_Main_Customer_AdditionalInfo_Category = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_Category As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kunden-Art' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_CustomerType As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_CustomerType
        End Get
        Set(ByVal Value As Text)
            ' Same unguarded pattern as the other customer labels.
            Me._lbl_Main_Customer_AdditionalInfo_CustomerType = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_CustomerType As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kunde seit' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_CustomerSince As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_CustomerSince
        End Get
        Set(ByVal Value As Text)
            ' Stores whatever Text reference is passed.
            Me._lbl_Main_Customer_AdditionalInfo_CustomerSince = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_CustomerSince As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kunden-Gruppe' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_Group As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Group
        End Get
        Set(ByVal Value As Text)
            ' No validation; the group label is replaced as given.
            Me._lbl_Main_Customer_AdditionalInfo_Group = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_Group As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Branche' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_Trade As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Trade
        End Get
        Set(ByVal Value As Text)
            ' Plain overwrite of the trade label.
            Me._lbl_Main_Customer_AdditionalInfo_Trade = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_Trade As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kunden-Kennung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_CustomerIdentifier As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_CustomerIdentifier
        End Get
        Set(ByVal Value As Text)
            ' Stores the identifier label reference unchanged.
            Me._lbl_Main_Customer_AdditionalInfo_CustomerIdentifier = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_CustomerIdentifier As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Tour' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_Tour As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Tour
        End Get
        Set(ByVal Value As Text)
            ' Unguarded assignment of the tour label.
            Me._lbl_Main_Customer_AdditionalInfo_Tour = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_Tour As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Tour-Sortierung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_TourSort As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_TourSort
        End Get
        Set(ByVal Value As Text)
            ' The tour-sort label is independent of the tour label; setting one leaves the other
            ' untouched.
            Me._lbl_Main_Customer_AdditionalInfo_TourSort = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_TourSort As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Entfernung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_Distance As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_Distance
        End Get
        Set(ByVal Value As Text)
            ' Replaces the distance label, Nothing included.
            Me._lbl_Main_Customer_AdditionalInfo_Distance = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_Distance As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kontakt-Rhythmus' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_ContactFrequency As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_ContactFrequency
        End Get
        Set(ByVal Value As Text)
            ' Plain assignment of the contact-frequency label.
            Me._lbl_Main_Customer_AdditionalInfo_ContactFrequency = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_ContactFrequency As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Kontakt-Information' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_ContactInfo As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_ContactInfo
        End Get
        Set(ByVal Value As Text)
            ' Stores the contact-info label as passed.
            Me._lbl_Main_Customer_AdditionalInfo_ContactInfo = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_ContactInfo As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Verkaufs-Fläche' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_SalesArea As Text
        Get
            Return Me._lbl_Main_Customer_AdditionalInfo_SalesArea
        End Get
        Set(ByVal Value As Text)
            ' Unguarded overwrite of the sales-area label.
            Me._lbl_Main_Customer_AdditionalInfo_SalesArea = Value
        End Set
    End Property
    Dim _lbl_Main_Customer_AdditionalInfo_SalesArea As Text

    <Category("Main_Customer_AdditionalInfo"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunden-Zusatz - Einzugsgebiet' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Customer_AdditionalInfo_TradingArea As Text
        Get
            ' Returns the last label object assigned for the trading area, or Nothing.
            Return Me._lbl_Main_Customer_AdditionalInfo_TradingArea
        End Get
        Set(ByVal Value As Text)
            ' Last setter in the file; like every customer label setter, it keeps Nothing if
            ' Nothing is assigned.
            Me._lbl_Main_Customer_AdditionalInfo_TradingArea = Value
        End Set
    End Property
    ''' <summary>
    ''' Dim makes this the last of the Private backing fields declared in this part of
    ''' LanguageOptions.
    ''' </summary>
    Dim _lbl_Main_Customer_AdditionalInfo_TradingArea As Text

#End Region

#End Region

End Class
