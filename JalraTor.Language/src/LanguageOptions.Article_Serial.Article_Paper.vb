' Stores the captions and message texts for two screens: article serial-number management and
' article documents. It is one part of a partial class, and the compiler merges it with the other
' parts into a single type. Each entry is a private field behind an Overridable property. The
' getter returns the field, and the setter stores the incoming value unchanged, with no
' validation, conversion or change notification. Attributes on each property give it a category
' and a German description for a property grid, and tell the designer serializer to write out the
' value's contents. No property here reads another, so values can be assigned in any order.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Seriennummerverwaltung"

    ''' <summary>
    ''' This backing field keeps the default value of the Text type until the setter runs, because
    ''' nothing in this part of the class gives it an initial value.
    ''' </summary>
    Private _lbl_Article_Serial_Automatic_ResultFrom As Text

    ''' <summary>
    ''' Category and Description are read by System.ComponentModel consumers such as a property
    ''' grid, which lists this entry under "Article_Serial" and shows the German hint below it.
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write the members
    ''' of the value rather than the value as one reference.
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Seriennummer Resultat von' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Serial_Automatic_ResultFrom As Text
        Get
            ' The getter returns the stored value as is, so a caller sees the current value (or
            ' the type's default) and never a fallback text.
            Return _lbl_Article_Serial_Automatic_ResultFrom
        End Get
        Set(value As Text)
            ' The setter accepts whatever is passed, including the type's default, and raises no
            ' event, so a screen that already shows this caption keeps its old text until it reads
            ' the property again.
            _lbl_Article_Serial_Automatic_ResultFrom = value
        End Set
    End Property

    ''' <summary>
    ''' This caption pairs with the ResultFrom label above, but the two live in separate fields.
    ''' Translating one leaves the other as it was.
    ''' </summary>
    Private _lbl_Article_Serial_Automatic_ResultTo As Text

    ''' <summary>
    ''' Because the property is Overridable, a derived language class can replace both accessors,
    ''' for example to return a fixed caption. If that override never calls MyBase, this backing
    ''' field is never read.
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Seriennummer Resultat bis' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Serial_Automatic_ResultTo As Text
        Get
            Return _lbl_Article_Serial_Automatic_ResultTo
        End Get
        Set(value As Text)
            _lbl_Article_Serial_Automatic_ResultTo = value
        End Set
    End Property

    ''' <summary>
    ''' This prefix caption is for the manual serial entry. The Automatic_ prefix further down has
    ''' its own field, so the same wording must be set twice if both places should show it.
    ''' </summary>
    Private _txt_Article_Serial_SerialNumberPrefix As Text

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Seriennummer-Verwaltung - Seriennummer-Prefix' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Serial_SerialNumberPrefix As Text
        Get
            Return _txt_Article_Serial_SerialNumberPrefix
        End Get
        Set(value As Text)
            _txt_Article_Serial_SerialNumberPrefix = value
        End Set
    End Property

    ''' <summary>
    ''' This value caption is stored apart from the prefix caption above. Each text box gets its own
    ''' entry, and neither is built from the other.
    ''' </summary>
    Private _txt_Article_Serial_SerialNumberValue As Text

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Seriennummer-Verwaltung - Seriennummer-Wert' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Serial_SerialNumberValue As Text
        Get
            Return _txt_Article_Serial_SerialNumberValue
        End Get
        Set(value As Text)
            _txt_Article_Serial_SerialNumberValue = value
        End Set
    End Property

    ''' <summary>
    ''' This field and the next belong to the automatic, sequential creation part of serial
    ''' management, named by the Automatic_ part of their names. They are kept apart from the manual
    ''' prefix and value captions.
    ''' </summary>
    Private _txt_Article_Serial_Automatic_SerialNumberPrefix As Text

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Seriennummer-Prefix' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Serial_Automatic_SerialNumberPrefix As Text
        Get
            Return _txt_Article_Serial_Automatic_SerialNumberPrefix
        End Get
        Set(value As Text)
            _txt_Article_Serial_Automatic_SerialNumberPrefix = value
        End Set
    End Property

    ''' <summary>
    ''' Together with the Automatic_ prefix caption and the ResultFrom and ResultTo labels, this
    ''' caption makes up four separate entries for the same sequential-creation screen.
    ''' </summary>
    Private _txt_Article_Serial_Automatic_SerialNumberValue As Text

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Seriennummer-Verwaltung - Fortlaufende Erstellung - Seriennummer-Wert' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Serial_Automatic_SerialNumberValue As Text
        Get
            Return _txt_Article_Serial_Automatic_SerialNumberValue
        End Get
        Set(value As Text)
            _txt_Article_Serial_Automatic_SerialNumberValue = value
        End Set
    End Property

    ''' <summary>
    ''' This caption is for the text box where lock information is entered manually. The matching
    ''' list-view column header further down is a separate String entry.
    ''' </summary>
    Private _txt_Article_Serial_SerialNumberLockInfo As Text

    ''' <summary>
    ''' The category string must match the one used by the other serial entries, "Article_Serial",
    ''' exactly. A different spelling would put this property in its own group in a property grid.
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Manuelle Sperrinfo' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Serial_SerialNumberLockInfo As Text
        Get
            Return _txt_Article_Serial_SerialNumberLockInfo
        End Get
        Set(value As Text)
            _txt_Article_Serial_SerialNumberLockInfo = value
        End Set
    End Property

    ''' <summary>
    ''' From this entry on, the column headers are plain String values rather than Text. A String
    ''' field starts as Nothing, so the getter returns Nothing until something has been assigned.
    ''' </summary>
    Private _lsv_clm_Article_Serial_Status As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Status' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_Status As String
        Get
            ' The getter hands back the same string the setter stored. Strings cannot be changed
            ' in place, so a caller cannot alter the stored header through the returned value.
            Return _lsv_clm_Article_Serial_Status
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Status = value
        End Set
    End Property

    ''' <summary>
    ''' This header is for the column that shows the serial number itself. It is independent of the
    ''' Status column header above and of the prefix and value captions for the text boxes.
    ''' </summary>
    Private _lsv_clm_Article_Serial_SerialNumber As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Seriennummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_SerialNumber As String
        Get
            Return _lsv_clm_Article_Serial_SerialNumber
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_SerialNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The "NewFree" column header goes with the "NewFree" menu entry further down. Each has its
    ''' own field, so a consistent wording has to be kept by hand.
    ''' </summary>
    Private _lsv_clm_Article_Serial_SerialNumberNewFree As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Seriennummer erneut freigegeben' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_SerialNumberNewFree As String
        Get
            Return _lsv_clm_Article_Serial_SerialNumberNewFree
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_SerialNumberNewFree = value
        End Set
    End Property

    ''' <summary>
    ''' This header is for the column that marks a serial number as locked by hand. It sits next to
    ''' the lock-info column header that follows.
    ''' </summary>
    Private _lsv_clm_Article_Serial_SerialNumberLock As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Seriennummer manuell gesperrt' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_SerialNumberLock As String
        Get
            Return _lsv_clm_Article_Serial_SerialNumberLock
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_SerialNumberLock = value
        End Set
    End Property

    ''' <summary>
    ''' This column header repeats the topic of txt_Article_Serial_SerialNumberLockInfo, but the two
    ''' are different types, String here and Text there, so neither can be copied into the other
    ''' directly.
    ''' </summary>
    Private _lsv_clm_Article_Serial_SerialNumberLockInfo As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Manuelle Sperrinfo' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_SerialNumberLockInfo As String
        Get
            Return _lsv_clm_Article_Serial_SerialNumberLockInfo
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_SerialNumberLockInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Nine Document_ column headers start here. The customer matchcode comes first, then order,
    ''' delivery, bill and credit, each as a date column and a number column. A translator fills in
    ''' all nine one by one.
    ''' </summary>
    Private _lsv_clm_Article_Serial_Document_CustomerMatchcode As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Kunde-Matchcode' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_Document_CustomerMatchcode As String
        Get
            Return _lsv_clm_Article_Serial_Document_CustomerMatchcode
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_CustomerMatchcode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first date/number pair, the order date. The description names the column
    ''' "Auftrag-Datum", and the matching number header follows.
    ''' </summary>
    Private _lsv_clm_Article_Serial_Document_OrderDate As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Auftrag-Datum' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_Document_OrderDate As String
        Get
            Return _lsv_clm_Article_Serial_Document_OrderDate
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_OrderDate = value
        End Set
    End Property

    ''' <summary>
    ''' This is the order-number header, the second half of the order pair. Setting it does not
    ''' touch the order-date header above it.
    ''' </summary>
    Private _lsv_clm_Article_Serial_Document_OrderNumber As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Auftrag-Nummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_Document_OrderNumber As String
        Get
            Return _lsv_clm_Article_Serial_Document_OrderNumber
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_OrderNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This is the delivery-note date header, which opens the second pair. The description calls it
    ''' "Lieferschein-Datum".
    ''' </summary>
    Private _lsv_clm_Article_Serial_Document_DeliveryDate As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Lieferschein-Datum' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_Document_DeliveryDate As String
        Get
            Return _lsv_clm_Article_Serial_Document_DeliveryDate
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_DeliveryDate = value
        End Set
    End Property

    ''' <summary>
    ''' This is the delivery-note number header, which closes the delivery pair. It follows the same
    ''' get/set pattern as every other column header in this region.
    ''' </summary>
    Private _lsv_clm_Article_Serial_Document_DeliveryNumber As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Lieferschein-Nummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_Document_DeliveryNumber As String
        Get
            Return _lsv_clm_Article_Serial_Document_DeliveryNumber
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_DeliveryNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This is the bill date header, which opens the third pair. The description names the column
    ''' "Rechnung-Datum".
    ''' </summary>
    Private _lsv_clm_Article_Serial_Document_BillDate As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Rechnung-Datum' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_Document_BillDate As String
        Get
            Return _lsv_clm_Article_Serial_Document_BillDate
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_BillDate = value
        End Set
    End Property

    ''' <summary>
    ''' This is the bill number header. Like all entries here, it is empty (Nothing) until a
    ''' language file or a derived class assigns it.
    ''' </summary>
    Private _lsv_clm_Article_Serial_Document_BillNumber As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Rechnung-Nummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_Document_BillNumber As String
        Get
            Return _lsv_clm_Article_Serial_Document_BillNumber
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_BillNumber = value
        End Set
    End Property

    ''' <summary>
    ''' This is the credit date header, which opens the last pair. It refers to the same credit-note
    ''' topic as the "NewFree" menu caption.
    ''' </summary>
    Private _lsv_clm_Article_Serial_Document_CreditDate As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Gutschrift-Datum' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_Document_CreditDate As String
        Get
            Return _lsv_clm_Article_Serial_Document_CreditDate
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_CreditDate = value
        End Set
    End Property

    ''' <summary>
    ''' This is the credit number header and the last of the nine Document_ columns. Adding a tenth
    ''' column would need a new field and property in the same pattern.
    ''' </summary>
    Private _lsv_clm_Article_Serial_Document_CreditNumber As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Seriennummer-Verwaltung - Gutschrift-Nummer' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Serial_Document_CreditNumber As String
        Get
            Return _lsv_clm_Article_Serial_Document_CreditNumber
        End Get
        Set(value As String)
            _lsv_clm_Article_Serial_Document_CreditNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The three menu entries hold a Menu value instead of a caption string. Their category is
    ''' "Menu", not "Article_Serial", so a property grid sorted by category lists
    ''' mnu_Article_Serial_Delete among the other menu captions even though it sits in this region.
    ''' </summary>
    Private _mnu_Article_Serial_Delete As Menu

    <System.ComponentModel.Category("Menu"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Seriennummer-Verwaltung - löschen' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Article_Serial_Delete As Menu
        Get
            Return _mnu_Article_Serial_Delete
        End Get
        Set(value As Menu)
            _mnu_Article_Serial_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This menu caption is for releasing serial numbers again after a credit note. It is the menu
    ''' that goes with the "NewFree" list-view column.
    ''' </summary>
    Private _mnu_Article_Serial_NewFree As Menu

    <System.ComponentModel.Category("Menu"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Seriennummer-Verwaltung - Seriennummer(n) erneut freigeben nach Gutschrift' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Article_Serial_NewFree As Menu
        Get
            Return _mnu_Article_Serial_NewFree
        End Get
        Set(value As Menu)
            _mnu_Article_Serial_NewFree = value
        End Set
    End Property

    ''' <summary>
    ''' This menu caption is for creating serial numbers in sequence. It goes with the Automatic_
    ''' text-box and label captions defined earlier in this region.
    ''' </summary>
    Private _mnu_Article_Serial_SetAutomaticSerialNumber As Menu

    <System.ComponentModel.Category("Menu"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Seriennummer-Verwaltung - Seriennummern fortlaufend erzeugen' an."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Article_Serial_SetAutomaticSerialNumber As Menu
        Get
            Return _mnu_Article_Serial_SetAutomaticSerialNumber
        End Get
        Set(value As Menu)
            _mnu_Article_Serial_SetAutomaticSerialNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The message texts from here on are plain Strings. Their descriptions are joined with vbCrLf,
    ''' which is allowed because both parts are constants, and the property grid shows the
    ''' placeholder hint on its own line.
    ''' </summary>
    Private _msg_Article_Serial_Delete As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Serial_Delete As String
        Get
            ' The getter returns the message with "#return#" still in it. No placeholder is
            ' replaced in this class, so any caller that needs a line break must substitute it
            ' itself.
            Return _msg_Article_Serial_Delete
        End Get
        Set(value As String)
            _msg_Article_Serial_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This message's description lists three placeholders: #return#, #Zeit# and #Benutzer#. For
    ''' example, a stored text that contains "#Benutzer#" is returned with those exact characters
    ''' still present.
    ''' </summary>
    Private _msg_Article_Serial_Killed As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Serial_Killed As String
        Get
            Return _msg_Article_Serial_Killed
        End Get
        Set(value As String)
            _msg_Article_Serial_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This message belongs to the double-serial-number case. Its description allows only the
    ''' #return# placeholder, unlike the Killed message above.
    ''' </summary>
    Private _msg_Article_Serial_DoubleArticle As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Doppelte Seriennummer' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Serial_DoubleArticle As String
        Get
            Return _msg_Article_Serial_DoubleArticle
        End Get
        Set(value As String)
            _msg_Article_Serial_DoubleArticle = value
        End Set
    End Property

    ''' <summary>
    ''' The name repeats "Article_Serial" twice. It is used exactly as it stands, and anything that
    ''' refers to this property has to spell it the same way.
    ''' </summary>
    Private _msg_Article_Serial_Article_Serial_IsUsedInDocumentPosition As String

    ''' <summary>
    ''' This attribute block is indented differently from its neighbours, but that has no effect.
    ''' Visual Basic reads the attributes the same way, and the category is still "Article_Serial".
    ''' </summary>
    <System.ComponentModel.Category("Article_Serial"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Seriennummer wird bereits verwendet' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Serial_Article_Serial_IsUsedInDocumentPosition As String
        Get
            Return _msg_Article_Serial_Article_Serial_IsUsedInDocumentPosition
        End Get
        Set(value As String)
            _msg_Article_Serial_Article_Serial_IsUsedInDocumentPosition = value
        End Set
    End Property

    ''' <summary>
    ''' This is the message for a sequential creation that finished correctly. It pairs with the
    ''' Failed message below, and the two are stored independently.
    ''' </summary>
    Private _msg_Article_Serial_Automatic_OK As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Fortlaufende Erstellung - Korrekt ausgeführt' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Serial_Automatic_OK As String
        Get
            Return _msg_Article_Serial_Automatic_OK
        End Get
        Set(value As String)
            _msg_Article_Serial_Automatic_OK = value
        End Set
    End Property

    ''' <summary>
    ''' This is the message for a failed sequential creation. It is the last entry in the serial
    ''' region, and like the others it permits #return# in its text.
    ''' </summary>
    Private _msg_Article_Serial_Automatic_Failed As String

    <System.ComponentModel.Category("Article_Serial"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Seriennummer-Verwaltung - Seriennummer - Fortlaufende Erstellung - Fehlgeschlagen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Serial_Automatic_Failed As String
        Get
            Return _msg_Article_Serial_Automatic_Failed
        End Get
        Set(value As String)
            _msg_Article_Serial_Automatic_Failed = value
        End Set
    End Property

#End Region

#Region "Paper"

    ''' <summary>
    ''' This button caption uses a third type, TextType, unlike the Text used by labels and text
    ''' boxes. A Text value cannot be assigned here without a conversion.
    ''' </summary>
    Private _btn_Article_Paper As TextType

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Artikel-Dokumente' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_Paper As TextType
        Get
            Return _btn_Article_Paper
        End Get
        Set(value As TextType)
            _btn_Article_Paper = value
        End Set
    End Property

    ''' <summary>
    ''' The document entries use the category "Article_Paper", so a property grid puts them in a
    ''' separate group from the serial entries above.
    ''' </summary>
    Private _lbl_Article_Paper_Headline As Text

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Dokumente - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Paper_Headline As Text
        Get
            Return _lbl_Article_Paper_Headline
        End Get
        Set(value As Text)
            _lbl_Article_Paper_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This headline caption for the register has its own field apart from the plain headline.
    ''' Setting one does not set the other.
    ''' </summary>
    Private _lbl_Article_Paper_Headline_Register As Text

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Dokumente - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Paper_Headline_Register As Text
        Get
            Return _lbl_Article_Paper_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Article_Paper_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Each document field has a label caption (lbl_) and a text-box caption (txt_), both of type
    ''' Text. Name is the first of three such pairs, followed by URL and Description.
    ''' </summary>
    Private _lbl_Article_Paper_Name As Text

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Dokumente - Name' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Paper_Name As Text
        Get
            Return _lbl_Article_Paper_Name
        End Get
        Set(value As Text)
            _lbl_Article_Paper_Name = value
        End Set
    End Property

    ''' <summary>
    ''' This is the URL label caption. It only stores display text and does not check or open any
    ''' address.
    ''' </summary>
    Private _lbl_Article_Paper_URL As Text

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Dokumente - URL' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Paper_URL As Text
        Get
            Return _lbl_Article_Paper_URL
        End Get
        Set(value As Text)
            _lbl_Article_Paper_URL = value
        End Set
    End Property

    ''' <summary>
    ''' This is the third label caption, for the document description field. It is stored in its own
    ''' field apart from the text-box caption of the same topic.
    ''' </summary>
    Private _lbl_Article_Paper_Description As Text

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Dokumente - Name' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Paper_Description As Text
        Get
            Return _lbl_Article_Paper_Description
        End Get
        Set(value As Text)
            _lbl_Article_Paper_Description = value
        End Set
    End Property

    ''' <summary>
    ''' This text-box caption mirrors lbl_Article_Paper_Name. The two are set separately, so a
    ''' translation has to fill in both.
    ''' </summary>
    Private _txt_Article_Paper_Name As Text

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Dokumente - Name' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Paper_Name As Text
        Get
            Return _txt_Article_Paper_Name
        End Get
        Set(value As Text)
            _txt_Article_Paper_Name = value
        End Set
    End Property

    ''' <summary>
    ''' This is the URL text-box caption, set separately from the URL label and the URL column
    ''' header.
    ''' </summary>
    Private _txt_Article_Paper_URL As Text

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Dokumente - URL' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Paper_URL As Text
        Get
            Return _txt_Article_Paper_URL
        End Get
        Set(value As Text)
            _txt_Article_Paper_URL = value
        End Set
    End Property

    ''' <summary>
    ''' This is the description text-box caption. It is the last of the three Text entries for the
    ''' document input fields.
    ''' </summary>
    Private _txt_Article_Paper_Description As Text

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Dokumente - Name' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Paper_Description As Text
        Get
            Return _txt_Article_Paper_Description
        End Get
        Set(value As Text)
            _txt_Article_Paper_Description = value
        End Set
    End Property

    ''' <summary>
    ''' The document list-view column headers are Strings, like the serial column headers. There are
    ''' three of them here, for name, URL and description.
    ''' </summary>
    Private _lsv_clm_Article_Paper_Name As String

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Dokumente - Dokumentname' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Paper_Name As String
        Get
            Return _lsv_clm_Article_Paper_Name
        End Get
        Set(value As String)
            _lsv_clm_Article_Paper_Name = value
        End Set
    End Property

    ''' <summary>
    ''' This is the URL column header. Its description calls the column "Dokument-URL".
    ''' </summary>
    Private _lsv_clm_Article_Paper_URL As String

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Dokumente - Dokument-URL' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Paper_URL As String
        Get
            Return _lsv_clm_Article_Paper_URL
        End Get
        Set(value As String)
            _lsv_clm_Article_Paper_URL = value
        End Set
    End Property

    ''' <summary>
    ''' This is the description column header and the last of the three document columns. It follows
    ''' the same plain get/set pattern as the others.
    ''' </summary>
    Private _lsv_clm_Article_Paper_Description As String

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Dokumente - Dokument-Beschreibung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Paper_Description As String
        Get
            Return _lsv_clm_Article_Paper_Description
        End Get
        Set(value As String)
            _lsv_clm_Article_Paper_Description = value
        End Set
    End Property

    ''' <summary>
    ''' This description asks for a question ("Frage") rather than a notice. The stored string is
    ''' returned as given, and #return# is not replaced here.
    ''' </summary>
    Private _msg_Article_Paper_Delete As String

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Dokumente - Löschen der Dokumente Informationen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Paper_Delete As String
        Get
            Return _msg_Article_Paper_Delete
        End Get
        Set(value As String)
            _msg_Article_Paper_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This message is the document counterpart of msg_Article_Serial_Killed and names the same
    ''' three placeholders: #return#, #Zeit# and #Benutzer#.
    ''' </summary>
    Private _msg_Article_Paper_Killed As String

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Dokumente - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Paper_Killed As String
        Get
            Return _msg_Article_Paper_Killed
        End Get
        Set(value As String)
            _msg_Article_Paper_Killed = value
        End Set
    End Property


    ''' <summary>
    ''' This message is for a duplicate document record. It is the last entry in this part of the
    ''' class, and its description allows only the #return# placeholder.
    ''' </summary>
    Private _msg_Article_Paper_DoubleRecord As String

    <System.ComponentModel.Category("Article_Paper"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Dokumente - Doppelte Dokumente Information' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Paper_DoubleRecord As String
        Get
            Return _msg_Article_Paper_DoubleRecord
        End Get
        Set(value As String)
            _msg_Article_Paper_DoubleRecord = value
        End Set
    End Property
#End Region

End Class
