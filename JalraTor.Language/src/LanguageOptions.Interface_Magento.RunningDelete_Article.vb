' Holds the translatable texts for several screens: the import list columns and status texts of
' the shop interface, the shop connection labels and text fields, the font selection labels, the
' running price-scale deletion for marked articles, and the running record-number change. Every
' member is a Public Overridable property whose getter returns its backing field and whose setter
' overwrites it, with no checks. No property reads another, so they can be assigned in any order.
' The System.ComponentModel attributes control editing in a property grid: Category groups
' entries, and Description supplies the German guidance shown under the selected entry.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Article_Inventory"

#Region "Account"


#End Region

    ''' <summary>
    ''' Caption for the delivery-condition key column of the import list. A property grid groups
    ''' entries by the exact Category string, so this entry and the import column captions below
    ''' stay together only while they spell "Article_Inventory" identically.
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write the contents
    ''' of the value rather than a reference to it.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Lieferart-ID' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_DeliveryConditionIdKey As String
        Get
            ' Returns whatever was last stored, with no fallback, trimming or default, so an empty
            ' caption gives an empty column header.
            Return _lsv_clm_Interface_Magento_Import_DeliveryConditionIdKey
        End Get
        Set(value As String)
            ' Stores the value as given, so Nothing, an empty string or whitespace is accepted.
            ' Because the property is Overridable, a derived class is the place to add a check
            ' without touching this one.
            _lsv_clm_Interface_Magento_Import_DeliveryConditionIdKey = value
        End Set
    End Property

    ''' <summary>
    ''' Readable counterpart of the key column above: one column holds the delivery-condition key
    ''' and this one its name. The two are separate properties, so each can be worded on its own.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Lieferart' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_DeliveryCondition As String
        Get
            Return _lsv_clm_Interface_Magento_Import_DeliveryCondition
        End Get
        Set(value As String)
            _lsv_clm_Interface_Magento_Import_DeliveryCondition = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the note column. Editing the Description text changes only the guidance a
    ''' translator sees in the property grid, never the caption that this property returns.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Notiz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Notice As String
        Get
            Return _lsv_clm_Interface_Magento_Import_Notice
        End Get
        Set(value As String)
            _lsv_clm_Interface_Magento_Import_Notice = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the Valuta column. The quoted path in the Description is what a translator uses
    ''' to find where this caption appears.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Valuta' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Valuta As String
        Get
            Return _lsv_clm_Interface_Magento_Import_Valuta
        End Get
        Set(value As String)
            _lsv_clm_Interface_Magento_Import_Valuta = value
        End Set
    End Property

    ''' <summary>
    ''' Header-level discount column. It is a separate property from the position-level discount sum
    ''' further down, so the two captions can differ even though both concern the discount.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Rabatt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Allowance As String
        Get
            Return _lsv_clm_Interface_Magento_Import_Allowance
        End Get
        Set(value As String)
            _lsv_clm_Interface_Magento_Import_Allowance = value
        End Set
    End Property

    ''' <summary>
    ''' Device key column, paired with the device name column that follows, in the same key/name
    ''' pattern as the delivery condition above.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Geräte-ID' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_DeviceId As String
        Get
            ' Plain pass-through read. There is no lazy initialisation or lookup, so the result
            ' depends only on the last assignment.
            Return _lsv_clm_Interface_Magento_Import_DeviceId
        End Get
        Set(value As String)
            _lsv_clm_Interface_Magento_Import_DeviceId = value
        End Set
    End Property

    ''' <summary>
    ''' Readable device name column. Its setter, like every other one here, replaces the stored
    ''' value outright.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Gerätename' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Device As String
        Get
            Return _lsv_clm_Interface_Magento_Import_Device
        End Get
        Set(value As String)
            _lsv_clm_Interface_Magento_Import_Device = value
        End Set
    End Property

    ''' <summary>
    ''' First of the position-level columns, which add a "Position" segment to their Description
    ''' path. The count of positions and the count of articles are separate captions because the
    ''' numbers differ: for example, a document with 3 positions might carry 10 articles in total.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Position - Anzahl Positionen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Position_CountPosition As String
        Get
            Return _lsv_clm_Interface_Magento_Import_Position_CountPosition
        End Get
        Set(value As String)
            _lsv_clm_Interface_Magento_Import_Position_CountPosition = value
        End Set
    End Property

    ''' <summary>
    ''' Article-count column. Its caption should not be confused with the position count above,
    ''' since the two columns show different figures for the same document.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Position - Anzahl Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Position_CountArticle As String
        Get
            Return _lsv_clm_Interface_Magento_Import_Position_CountArticle
        End Get
        Set(value As String)
            _lsv_clm_Interface_Magento_Import_Position_CountArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Document-sum column. The document, discount and net sums each have their own property, so
    ''' nothing ties their wording together.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Position - Beleg-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Position_Sum As String
        Get
            Return _lsv_clm_Interface_Magento_Import_Position_Sum
        End Get
        Set(value As String)
            _lsv_clm_Interface_Magento_Import_Position_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Discount sum over the positions, distinct from the header-level discount column near the top
    ''' of this region.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Position - Rabatt-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Position_AllowanceSum As String
        Get
            Return _lsv_clm_Interface_Magento_Import_Position_AllowanceSum
        End Get
        Set(value As String)
            _lsv_clm_Interface_Magento_Import_Position_AllowanceSum = value
        End Set
    End Property

    ''' <summary>
    ''' Net sum column, the last of the position captions. Any new import column needs its own
    ''' property with the same attribute set and Category to appear in this group.
    ''' </summary>
    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'System - Schnittstellen - Magento-Shop - Import - Position - Netto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Interface_Magento_Import_Position_NetSum As String
        Get
            Return _lsv_clm_Interface_Magento_Import_Position_NetSum
        End Get
        Set(value As String)
            _lsv_clm_Interface_Magento_Import_Position_NetSum = value
        End Set
    End Property
#End Region

#Region "Warengruppen"

#End Region

#Region "Shop"

#Region "Magento"

#Region "Interface"

    ''' <summary>
    ''' Description-field text for deleting material groups. This entry and the three below carry no
    ''' DesignerSerializationVisibility attribute, so the designer serializer applies its default
    ''' Visible handling to them. Their Category "Interface_Magento" also places them in a different
    ''' property-grid group from the column captions.
    ''' </summary>
    <Category("Interface_Magento")>
    <Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Magento-Shop - Löschung von Warengruppen' an.")>
    Public Overridable Property des_Interface_Magento_Delete_MaterialGroup As String
        Get
            Return _des_Interface_Magento_Delete_MaterialGroup
        End Get
        Set(value As String)
            _des_Interface_Magento_Delete_MaterialGroup = value
        End Set
    End Property


    ''' <summary>
    ''' Status text for the single transfer of customer data. The customer, article and
    ''' material-group transfer steps each have their own string.
    ''' </summary>
    <Category("Interface_Magento")>
    <Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Magento-Shop - Status-Display - Einzel - Übertrage Kunden-Daten' an.")>
    Public Overridable Property des_Interface_Magento_StatusDisplaySingle_Info_Customer As String
        Get
            Return _des_Interface_Magento_StatusDisplaySingle_Info_Customer
        End Get
        Set(value As String)
            _des_Interface_Magento_StatusDisplaySingle_Info_Customer = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for the single transfer of article data. It is edited independently of the
    ''' customer and material-group texts.
    ''' </summary>
    <Category("Interface_Magento")>
    <Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Magento-Shop - Status-Display - Einzel - Übertrage Artikel-Daten' an.")>
    Public Overridable Property des_Interface_Magento_StatusDisplaySingle_Info_Article As String
        Get
            Return _des_Interface_Magento_StatusDisplaySingle_Info_Article
        End Get
        Set(value As String)
            _des_Interface_Magento_StatusDisplaySingle_Info_Article = value
        End Set
    End Property

    ''' <summary>
    ''' Status text for the single transfer of material-group data. It completes the three per-item
    ''' status texts.
    ''' </summary>
    <Category("Interface_Magento")>
    <Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Magento-Shop - Status-Display - Einzel - Übertrage Warengruppen-Daten' an.")>
    Public Overridable Property des_Interface_Magento_StatusDisplaySingle_Info_MaterialGroup As String
        Get
            Return _des_Interface_Magento_StatusDisplaySingle_Info_MaterialGroup
        End Get
        Set(value As String)
            _des_Interface_Magento_StatusDisplaySingle_Info_MaterialGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the overall status display. It is separate from the three single-transfer texts, so
    ''' the total view can be worded differently from any one step.
    ''' </summary>
    <Category("Interface_Magento")>
    <Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'System - Schnittstellen - Magento-Shop - Status-Display - Gesamt - Info' an.")>
    Public Overridable Property des_Interface_Magento_StatusDisplayAbsolute_Info As String
        Get
            Return _des_Interface_Magento_StatusDisplayAbsolute_Info
        End Get
        Set(value As String)
            _des_Interface_Magento_StatusDisplayAbsolute_Info = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' From here on the labels are typed Text rather than String. With Content visibility, the
    ''' designer serializer writes the members of the Text value instead of assigning a new
    ''' instance. Category "Workflow_Program_Shop" groups the shop connection labels and text fields
    ''' together.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Magento' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopMagento As Text
        Get
            Return _lbl_Workflow_Program_ShopMagento
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_ShopMagento = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the shop URL field. Each connection field (URL, account, password) has one label
    ''' property here and one matching text-field property further down.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Magento - URL' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopMagento_URL As Text
        Get
            Return _lbl_Workflow_Program_ShopMagento_URL
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_ShopMagento_URL = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the user account field, paired with the account text-field entry below.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Magento - Benutzerkonto' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopMagento_User As Text
        Get
            Return _lbl_Workflow_Program_ShopMagento_User
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_ShopMagento_User = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the password field. This holds the caption text, not a password value.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Shop - Magento - Passwort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_ShopMagento_Password As Text
        Get
            Return _lbl_Workflow_Program_ShopMagento_Password
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_ShopMagento_Password = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the URL text field, matching the URL label above. Labels and text fields stay
    ''' separate properties, so adding a connection field means adding both a lbl_ and a txt_ entry.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Magento - URL' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopMagento_URL As Text
        Get
            Return _txt_Workflow_Program_ShopMagento_URL
        End Get
        Set(value As Text)
            _txt_Workflow_Program_ShopMagento_URL = value
        End Set
    End Property

    ''' <summary>
    ''' Text for the account text field. Like its label, it is typed Text and serialized by content.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Magento - Benutzerkonto' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopMagento_User As Text
        Get
            Return _txt_Workflow_Program_ShopMagento_User
        End Get
        Set(value As Text)
            _txt_Workflow_Program_ShopMagento_User = value
        End Set
    End Property


    ''' <summary>
    ''' Caption text configured for the password text field, typed Text like the other two
    ''' text-field entries. It is a display text, not a stored credential.
    ''' </summary>
    <Category("Workflow_Program_Shop")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Shop - Magento - Passwort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_ShopMagento_Password As Text
        Get
            Return _txt_Workflow_Program_ShopMagento_Password
        End Get
        Set(value As Text)
            _txt_Workflow_Program_ShopMagento_Password = value
        End Set
    End Property

#End Region

#End Region

#Region "Official Types"

#Region "FAS"

#Region "Account Classification"

    ''' <summary>
    ''' Headline for the RTF font selection. RTF and HTML each get their own headline, while there
    ''' is a single font label and a single example label below.
    ''' </summary>
    <Category("Workflow_Program_FASAccountClassification")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Auswahl Schriftart RTF - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_FontSelection_RTF_Headline As Text
        Get
            Return _lbl_Workflow_Program_FontSelection_RTF_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_FontSelection_RTF_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Headline for the HTML font selection, edited independently of the RTF headline.
    ''' </summary>
    <Category("Workflow_Program_FASAccountClassification")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Auswahl Schriftart HTML - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_FontSelection_Html_Headline As Text
        Get
            Return _lbl_Workflow_Program_FontSelection_Html_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_FontSelection_Html_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the font chooser, used by both the RTF and the HTML variant in this group.
    ''' </summary>
    <Category("Workflow_Program_FASAccountClassification")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Auswahl Schriftart - Schrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_FontSelection_Font As Text
        Get
            Return _lbl_Workflow_Program_FontSelection_Font
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_FontSelection_Font = value
        End Set
    End Property

    <Category("Workflow_Program_FASAccountClassification")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow-Programm - Auswahl Schriftart - Schrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_FontSelection_Example As Text
        Get
            Return _lbl_Workflow_Program_FontSelection_Example
        End Get
        Set(value As Text)
            _lbl_Workflow_Program_FontSelection_Example = value
        End Set
    End Property
#End Region


#End Region

#End Region

#Region "RunningFunctions"

#Region "RunningDelete"

#Region "Article"


    ''' <summary>
    ''' The start button is the only entry in this file typed TextType rather than Text or String.
    ''' Code assigning it must therefore supply a TextType value.
    ''' </summary>
    <Category("RunningDelete_Article")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Löschung fortlaufend - Löschung der Zusatzinfo aller markierten Artikel - Start' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_RunningDelete_Article_Start As TextType
        Get
            Return _btn_RunningDelete_Article_Start
        End Get
        Set(value As TextType)
            _btn_RunningDelete_Article_Start = value
        End Set
    End Property

    ''' <summary>
    ''' Headline for deleting the purchase price scale of all marked articles. The purchase and
    ''' sales variants each have their own headline and info label.
    ''' </summary>
    <Category("RunningDelete_Article")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der E.K.Preisstaffel aller markierten Artikel - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Article_BasePrice_Headline As Text
        Get
            Return _lbl_RunningDelete_Article_BasePrice_Headline
        End Get
        Set(value As Text)
            _lbl_RunningDelete_Article_BasePrice_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Headline for deleting the sales price scale, counterpart of the purchase-price headline
    ''' above.
    ''' </summary>
    <Category("RunningDelete_Article")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der V.K.Preisstaffel aller markierten Artikel - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Article_SalesPrice_Headline As Text
        Get
            Return _lbl_RunningDelete_Article_SalesPrice_Headline
        End Get
        Set(value As Text)
            _lbl_RunningDelete_Article_SalesPrice_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Info label for the purchase price scale deletion, shown alongside its headline.
    ''' </summary>
    <Category("RunningDelete_Article")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der E.K.Preisstaffel aller markierten Artikel - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Article_BasePrice_Info As Text
        Get
            Return _lbl_RunningDelete_Article_BasePrice_Info
        End Get
        Set(value As Text)
            _lbl_RunningDelete_Article_BasePrice_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Info label for the sales price scale deletion. It completes the two headline/info pairs.
    ''' </summary>
    <Category("RunningDelete_Article")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der V.K.Preisstaffel aller markierten Artikel - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningDelete_Article_SalesPrice_Info As Text
        Get
            Return _lbl_RunningDelete_Article_SalesPrice_Info
        End Get
        Set(value As Text)
            _lbl_RunningDelete_Article_SalesPrice_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Message templates from here on are plain Strings. Their Description tells translators that
    ''' #return# marks a line break, so a stored message should keep that token literally for any
    ''' later step that expands it.
    ''' </summary>
    <Category("RunningDelete_Article")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der ausgewählten Preisstaffel aller markierten Artikel - Löschungen fortlaufend starten' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Article_Price_Start As String
        Get
            ' Returns the template with its tokens untouched. This getter performs no placeholder
            ' expansion.
            Return _msg_RunningDelete_Article_Price_Start
        End Get
        Set(value As String)
            _msg_RunningDelete_Article_Price_Start = value
        End Set
    End Property

    ''' <summary>
    ''' Completion message. Per the Description, #ds# marks where the count of deleted records
    ''' belongs, so a template such as "#ds# deleted" would read "12 deleted" for twelve records
    ''' once a count is put in place of the token.
    ''' </summary>
    <Category("RunningDelete_Article")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der ausgewählten Preisstaffel aller markierten Artikel - Löschungen wurden vollzogen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch | #ds# - für Anzahl der gelöschte Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Article_Price_Ok As String
        Get
            Return _msg_RunningDelete_Article_Price_Ok
        End Get
        Set(value As String)
            _msg_RunningDelete_Article_Price_Ok = value
        End Set
    End Property

    ''' <summary>
    ''' Confirmation prompt before deleting. Here #ds# stands for the number of records about to be
    ''' affected, not the number already deleted as in the completion message above.
    ''' </summary>
    <Category("RunningDelete_Article")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der ausgewählten Preisstaffel aller markierten Artikel - Abfrage - Löschung vollziehen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Datensätze")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Article_Price_Execute As String
        Get
            Return _msg_RunningDelete_Article_Price_Execute
        End Get
        Set(value As String)
            _msg_RunningDelete_Article_Price_Execute = value
        End Set
    End Property

    ''' <summary>
    ''' Question asking whether the deletions should be saved. It uses only the #return# token, so
    ''' it carries no record count.
    ''' </summary>
    <Category("RunningDelete_Article")>
    <Description("Hier geben Sie die Abfrage für 'Löschung fortlaufend - Löschung der ausgewählten Preisstaffel aller markierten Artikel - Löschungen speichern' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Article_Price_QuestionEnd As String
        Get
            Return _msg_RunningDelete_Article_Price_QuestionEnd
        End Get
        Set(value As String)
            _msg_RunningDelete_Article_Price_QuestionEnd = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a cancelled run. It and the completion message below are the two alternative
    ''' outcome texts.
    ''' </summary>
    <Category("RunningDelete_Article")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der ausgewählten Preisstaffel aller markierten Artikel - abgebrochen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Article_Price_Rollback As String
        Get
            Return _msg_RunningDelete_Article_Price_Rollback
        End Get
        Set(value As String)
            _msg_RunningDelete_Article_Price_Rollback = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a finished run, the counterpart of the cancellation text above. Like the other
    ''' messages, it is stored exactly as assigned.
    ''' </summary>
    <Category("RunningDelete_Article")>
    <Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der ausgewählten Preisstaffel aller markierten Artikel - abgeschlossen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RunningDelete_Article_Price_End As String
        Get
            Return _msg_RunningDelete_Article_Price_End
        End Get
        Set(value As String)
            _msg_RunningDelete_Article_Price_End = value
        End Set
    End Property

#End Region

#End Region

#Region "RunningChanges"

#Region "RecordNumber"


    ''' <summary>
    ''' Headline for changing record numbers according to a preset. It belongs to the
    ''' "RunningChanges_RecordNumber" group, so a property grid lists it apart from the deletion
    ''' entries above.
    ''' </summary>
    <Category("RunningChanges_RecordNumber")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Datensatz-Nummer nach Voreinstellung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_RecordNumber_Headline As Text
        Get
            Return _lbl_RunningChanges_RecordNumber_Headline
        End Get
        Set(value As Text)
            _lbl_RunningChanges_RecordNumber_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Info text for the case where nothing is selected. It is kept separate from the normal info
    ''' text below, so each state can get its own wording.
    ''' </summary>
    <Category("RunningChanges_RecordNumber")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Datensatz-Nummer nach Voreinstellung - Info ohne Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_RecordNumber_InfoNone As Text
        Get
            Return _lbl_RunningChanges_RecordNumber_InfoNone
        End Get
        Set(value As Text)
            _lbl_RunningChanges_RecordNumber_InfoNone = value
        End Set
    End Property

    ''' <summary>
    ''' Info text for the case with a selection, the counterpart of the no-selection text above.
    ''' </summary>
    <Category("RunningChanges_RecordNumber")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Datensatz-Nummer nach Voreinstellung - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_RecordNumber_Info As Text
        Get
            Return _lbl_RunningChanges_RecordNumber_Info
        End Get
        Set(value As Text)
            _lbl_RunningChanges_RecordNumber_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the preset record number itself. It is the last entry in this group.
    ''' </summary>
    <Category("RunningChanges_RecordNumber")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Änderung fortlaufend - Änderung der Datensatz-Nummer nach Voreinstellung - Datensatz-Nummer Voreinstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_RecordNumber_RecordNumber As Text
        Get
            ' Plain read of the stored label, with no lookup or default value.
            Return _lbl_RunningChanges_RecordNumber_RecordNumber
        End Get
        Set(value As Text)
            _lbl_RunningChanges_RecordNumber_RecordNumber = value
        End Set
    End Property

#End Region

#End Region

#End Region

End Class
