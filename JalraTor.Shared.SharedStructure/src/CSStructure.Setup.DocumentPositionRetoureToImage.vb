' Records for a document position's return data and for lookup tables: languages, payment
' practices, delivery conditions, shipping methods, document notes, projects, objects, seasons,
' sales helps, containers and images. Most have public fields, a constructor that sets the
' starting key (-1, or -2 for document notes) and a Clone that copies field by field, cloning
' nested save info and dates while sharing byte arrays. Several add shared builders that return
' SQL select-list and LEFT JOIN fragments for a caller-chosen alias, plus table and key names.
' Callers pass one alias and one getSaveInfo flag to a class's field and join builders so the
' columns and the joined tables line up.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports JalraTor.Shared.SharedFunctions
Imports JalraTor.Shared.SharedProcedure

Partial Public Class CSStructure

#Region "Datenbank"


#Region "Dokumente"

  ''' <summary>
  ''' Klasse E_BelegSubPositionSubRetoure, use with JSON-Import and JSON-Export
  ''' </summary>
  Partial Public Class clsDocumentPositionRetoure
    Implements ICloneable

#Region "Declarations BelegPositionRetoure"

    '---

#End Region

    ''' <summary>
    ''' Builds a new instance and copies every value the method lists, so changes to the copy's
    ''' scalar fields do not reach the original.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpDocumentPositionRetoure As New clsDocumentPositionRetoure


      tmpDocumentPositionRetoure.IdKey = Me.IdKey
      tmpDocumentPositionRetoure.DocPosIdKey = Me.DocPosIdKey

      tmpDocumentPositionRetoure.LotReceived = Me.LotReceived
      tmpDocumentPositionRetoure.Info = Me.Info
      tmpDocumentPositionRetoure.enumInnerPackingDamage = Me.enumInnerPackingDamage
      tmpDocumentPositionRetoure.enumProductDamage = Me.enumProductDamage

      tmpDocumentPositionRetoure.LotOk = Me.LotOk
      tmpDocumentPositionRetoure.LotToStock = Me.LotToStock

      ' Save info is cloned only when present, so a source without save info yields a copy whose
      ' clsSaveInfo is also Nothing instead of raising an error.
      tmpDocumentPositionRetoure.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpDocumentPositionRetoure
    End Function

#Region "SqlStatements"

    ''' <summary>
    ''' Get sql fields as string 
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <returns>string with all fields</returns>
    Public Shared Function getSqlFieldsString(prefix As String) As String
      ' Each column is aliased to its own prefixed name in brackets, so the result set exposes
      ' names like "r.BelSubPosSubRet_IdKey" for prefix "r" and two joined copies of the table can
      ' be told apart by their aliases.
      Dim tmpReturnString As New Text.StringBuilder
      'E_BelegSubPositionSubRetoure
      tmpReturnString.Append(prefix & ".BelSubPosSubRet_IdKey" & " AS [" & prefix & ".BelSubPosSubRet_IdKey], ")
      tmpReturnString.Append(prefix & ".BelSubPosSubRet_BelSubPosIdKey" & " AS [" & prefix & ".BelSubPosSubRet_BelSubPosIdKey], ")

      tmpReturnString.Append(prefix & ".BelSubPosSubRet_MengeErhalten" & " AS [" & prefix & ".BelSubPosSubRet_MengeErhalten], ")
      tmpReturnString.Append(prefix & ".BelSubPosSubRet_Info" & " AS [" & prefix & ".BelSubPosSubRet_Info], ")
      tmpReturnString.Append(prefix & ".BelSubPosSubRet_BeschaedigungInnereVP" & " AS [" & prefix & ".BelSubPosSubRet_BeschaedigungInnereVP], ")
      tmpReturnString.Append(prefix & ".BelSubPosSubRet_BeschaedigungProdukte" & " AS [" & prefix & ".BelSubPosSubRet_BeschaedigungProdukte], ")

      tmpReturnString.Append(prefix & ".BelSubPosSubRet_MengeOK" & " AS [" & prefix & ".BelSubPosSubRet_MengeOK], ")
      tmpReturnString.Append(prefix & ".BelSubPosSubRet_MengeLager" & " AS [" & prefix & ".BelSubPosSubRet_MengeLager], ")
      ' Every entry, the last included, ends in ", ", so the caller must append more columns or
      ' trim the trailing comma before the FROM clause.
      Return tmpReturnString.ToString
    End Function

    ''' <summary>
    ''' Get fitting Sql-Statement for CSDbLayer3
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns></returns>
    Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
      ' Combines this table's columns with the save info columns under the same prefix, so one
      ' alias serves both column sets.
      Dim tmpReturnString As New Text.StringBuilder
      tmpReturnString.Append(getSqlFieldsString(prefix))
      ' With getSaveInfo False nothing is appended, and the result equals
      ' getSqlFieldsString(prefix).
      tmpReturnString.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
      Return tmpReturnString.ToString
    End Function


    ''' <summary>
    ''' Get JoinString for all fields
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="tmpSourceIdField">Fieldname for join source Id</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns>JoinString</returns>
    Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
      ' Produces the joins for this block: the return row itself and, when asked, the save-info
      ' joins appended after it.
      Dim tmpReturnString As New Text.StringBuilder
      ' The join runs from the parent's id to BelSubPosSubRet_BelSubPosIdKey, so the return row is
      ' found by its parent position. Testing LoeschDat inside ON instead of WHERE keeps the
      ' parent row when no undeleted return exists; its return columns then come back NULL.
      tmpReturnString.Append("LEFT JOIN E_BelegSubPositionSubRetoure AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".BelSubPosSubRet_BelSubPosIdKey AND " & prefix & ".LoeschDat IS NULL ")
      ' This must follow the main join, because the save-info joins refer to columns of the alias
      ' defined just above.
      tmpReturnString.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getSaveInfo))
      Return tmpReturnString.ToString
    End Function

    ''' <summary>
    ''' Get JoinString for all fields in clsSaveInfo
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="tmpSourceIdField">Fieldname for join source Id</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns>JoinString</returns>
    Public Shared Function getSqlBlockJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
      ' Adds two joins to A_Haupt under the aliases prefix+"Neu" and prefix+"Ae"; for prefix "ret"
      ' these are retNeu and retAe, reached through ret.NeuHptUserIdKey and ret.AeHptUserIdKey.
      Dim tmpReturnString As New Text.StringBuilder
      ' Each A_Haupt join is a LEFT JOIN filtered on LoeschDat IS NULL, so a missing or deleted
      ' user leaves the main row in place with NULL user columns.
      If getSaveInfo Then tmpReturnString.Append("LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ")
      Return tmpReturnString.ToString
    End Function

#End Region


#Region "CSDBLayer3  DBTable, DBPrimaryField"
    ''' <summary>
    ''' Get DBTable Objectname
    ''' </summary>
    ''' <returns>Name of DBTable</returns>
    Public ReadOnly Property dbTableName()
      Get
        ' The property has no As clause, so under VB rules it returns Object; callers get the
        ' table name as a boxed string.
        Return "E_BelegSubPositionSubRetoure"
      End Get
    End Property

    ''' <summary>
    ''' Get primary key, Value is IdKey
    ''' </summary>
    ''' <returns>primary key, Value is IdKey</returns>
    Public ReadOnly Property dbPrimaryFieldName()
      Get
        ' Name of the key column that the IdKey field corresponds to, returned as Object in the
        ' same way as dbTableName.
        Return "BelSubPosSubRet_IdKey"
      End Get
    End Property

#End Region

  End Class
#End Region

#Region "Language"

  ''' <summary>
  ''' Language record for table A_Sprache, with a name, an identifier and an optional icon image.
  ''' </summary>
  Public Class clsLanguage
    Implements ICloneable


    ''' <summary>
    ''' Starts at -1 from the constructor; a loaded row replaces it with the stored Sprach_IdKey.
    ''' </summary>
    Public IdKey As Long           'Sprach_IdKey
    Public LanguageName As String  'Sprach_Bezeichnung
    Public Identifier As String    'Sprach_Kennung
    ''' <summary>
    ''' Raw image bytes; the constructor sets this to Nothing, so code reading it must allow for a
    ''' missing icon.
    ''' </summary>
    Public Icon As Byte()          'Sprach_Icon

    ''' <summary>
    ''' Nothing after construction; it stays so until a caller assigns one.
    ''' </summary>
    Public clsSaveInfo As clsSaveInfo
    '---

    Public Sub New()
      ' Initialisierung für InitIdKey = -1
      IdKey = -1
      ' Strings start empty rather than Nothing, so string methods can be called on a new instance
      ' without a null check.
      LanguageName = ""
      Identifier = ""
      Icon = Nothing
    End Sub

    ''' <summary>
    ''' Field-by-field copy; the cloned save info is independent, while the icon array below is
    ''' shared.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpLanguage As New clsLanguage


      tmpLanguage.IdKey = Me.IdKey

      tmpLanguage.LanguageName = Me.LanguageName
      tmpLanguage.Identifier = Me.Identifier
      ' Assigning the array copies the reference only, so both instances share one byte array and
      ' an in-place change to its bytes shows in both.
      tmpLanguage.Icon = Me.Icon

      ' Clones save info when present, leaving Nothing otherwise, as in the other record classes
      ' here.
      tmpLanguage.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpLanguage
    End Function

#Region "SqlStatements"

    ''' <summary>
    ''' Get sql fields as string 
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <returns>string with all fields</returns>
    Public Shared Function getSqlFieldsString(prefix As String) As String
      ' Returns the four A_Sprache columns under "prefix.Column" aliases, each followed by ", ".
      Dim tmpReturnString As New Text.StringBuilder
      'A_Sprache
      tmpReturnString.Append(prefix & ".Sprach_IdKey" & " AS [" & prefix & ".Sprach_IdKey], ")
      tmpReturnString.Append(prefix & ".Sprach_Bezeichnung" & " AS [" & prefix & ".Sprach_Bezeichnung], ")
      tmpReturnString.Append(prefix & ".Sprach_Kennung" & " AS [" & prefix & ".Sprach_Kennung], ")
      ' The icon is part of the select list, so every row read with these fields carries its image
      ' bytes.
      tmpReturnString.Append(prefix & ".Sprach_Icon" & " AS [" & prefix & ".Sprach_Icon], ")

      Return tmpReturnString.ToString
    End Function

#End Region


#Region "CSDBLayer3  DBTable, DBPrimaryField"
    ''' <summary>
    ''' Get DBTable Objectname
    ''' </summary>
    ''' <returns>Name of DBTable</returns>
    Public ReadOnly Property dbTableName()
      Get
        ' Table read and written for this record, as returned to the data layer.
        Return "A_Sprache"
      End Get
    End Property

    ''' <summary>
    ''' Get primary key, Value is IdKey
    ''' </summary>
    ''' <returns>primary key, Value is IdKey</returns>
    Public ReadOnly Property dbPrimaryFieldName()
      Get
        Return "Sprach_IdKey"
      End Get
    End Property

#End Region

  End Class

#End Region


#Region "Payment Practice"

  ''' <summary>
  ''' Payment practice record for table A_ZahlungArt: direction flags, up to two cash-discount tiers
  ''' plus an overall period, header and footer texts, cash-on-delivery charges, valuta settings and
  ''' icons.
  ''' </summary>
  Public Class clsPaymentPractice
    Implements ICloneable

    Public IdKey As Long                    'ZArt_IdKey
    Public PaymentPractice As String        'ZArt_Art

    ''' <summary>
    ''' Enum stored in ZArt_ZahlungsArt; the constructor starts it at enumPaymentCharacter.None.
    ''' </summary>
    Public PaymentCharacter As enumPaymentCharacter 'ZArt_ZahlungsArt

    'Flags
    Public PaymentIncoming As Boolean           'ZArt_Eingang
    ''' <summary>
    ''' Together with PaymentIncoming, tells whether the practice applies to outgoing payments; both
    ''' default to True in the constructor.
    ''' </summary>
    Public PaymentOutgoing As Boolean           'ZArt_Ausgang
    ''' <summary>
    ''' Defaults to False in the constructor.
    ''' </summary>
    Public PaymentOutgoingRelease As Boolean     'ZArt_ErwarteFreigabe
    Public DataMediumExchange As Boolean         'ZArt_DTA
    'SkFrist
    Public CashDiscountPeriod1 As Long           'ZArt_SkFrist1
    ''' <summary>
    ''' Discount value paired with CashDiscountPeriod1; tier 2 and the overall tier follow the same
    ''' period/value pairing.
    ''' </summary>
    Public CashDiscount1 As Decimal     'ZArt_Sk1
    Public CashDiscountPeriod2 As Long           'ZArt_SkFrist2
    Public CashDiscount2 As Decimal     'ZArt_Sk2
    Public CashDiscountPeriodComplete As Long    'ZArt_SkFristGes
    Public CashDiscountComplete As Decimal     'ZArt_SkGes
    Public Header As String                          'ZArt_KopfText
    Public Footer As String                          'ZArt_FussText
    Public PartPayment As Long                    'ZArt_Teilzahlungen
    ''' <summary>
    ''' The charge is kept both as a net and as a gross amount, with CashOnDeliveryChargeGrossInput
    ''' recording which of the two was entered.
    ''' </summary>
    Public CashOnDeliveryCharge As Decimal      'ZArt_NNGebuehr
    Public CashOnDeliveryChargeGross As Decimal      'ZArt_NNGebuehrBrutto
    Public CashOnDeliveryChargeGrossInput As Boolean      'ZArt_NNGebuehrBruttoEingabe
    'NoneCostOfDelivery
    Public NoneCostOfDelivery As Boolean     'ZArt_KeineVersandkosten

    Public ValutaDays As Long                    'ZArt_ValutaTage
    ''' <summary>
    ''' The four date fields have no columns in getSqlFieldsString; they are filled after the SQL
    ''' read.
    ''' </summary>
    Public clsCSDate_ValutaDate As clsCSDate       'ZArt_ValutaDatum nach SQL holen

    Public clsCSDate_DueDate1 As clsCSDate      'ZArt_SkFrist1Datum nach SQL holen
    Public clsCSDate_DueDate2 As clsCSDate     'ZArt_SkFrist2Datum nach SQL holen
    Public clsCSDate_DueDateComplete As clsCSDate    'ZArt_SkFristGesDatum nach SQL holen

    ''' <summary>
    ''' Two separate images, Icon and IconShop, each read from its own column.
    ''' </summary>
    Public Icon As Byte()                               'ZArt_Icon
    Public IconShop As Byte()                           'ZArt_IconShop


    ''' <summary>
    ''' External key kept as a string; the constructor starts it empty.
    ''' </summary>
    Public IdKeyExtern As String    'ZArt_IdKey_Extern

    Public clsSaveInfo As clsSaveInfo
    '---

    Public Sub New()
      'Initialisierung für InitIdKey = -1
      IdKey = -1

      ' Every scalar starts at zero, False or an empty string, except the key at -1 and the two
      ' direction flags, which start True.
      PaymentPractice = ""
      PaymentCharacter = enumPaymentCharacter.None
      ' A new payment practice starts out valid for both incoming and outgoing payments until a
      ' caller clears a flag.
      PaymentIncoming = True
      PaymentOutgoing = True
      PaymentOutgoingRelease = False
      DataMediumExchange = False
      CashDiscountPeriod1 = 0
      CashDiscount1 = 0
      CashDiscountPeriod2 = 0
      CashDiscount2 = 0
      CashDiscountPeriodComplete = 0
      CashDiscountComplete = 0
      Header = ""
      Footer = ""
      PartPayment = 0
      CashOnDeliveryCharge = 0
      CashOnDeliveryChargeGross = 0
      CashOnDeliveryChargeGrossInput = False
      NoneCostOfDelivery = False
      ValutaDays = 0
      ' All four date objects are created here, and Clone depends on that: it calls Clone on each
      ' date without a null check.
      clsCSDate_ValutaDate = New clsCSDate
      clsCSDate_DueDate1 = New clsCSDate
      clsCSDate_DueDate2 = New clsCSDate
      clsCSDate_DueDateComplete = New clsCSDate


      IdKeyExtern = ""

    End Sub

    ''' <summary>
    ''' Returns the practice name, so any code that turns the object into text, such as a list
    ''' control, shows the name.
    ''' </summary>
    Public Overrides Function ToString() As String
      Return PaymentPractice
    End Function

    ''' <summary>
    ''' Copies every field; dates and save info are cloned into new objects, while the icon arrays
    ''' are shared by reference.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpPaymentPractice As New clsPaymentPractice

      tmpPaymentPractice.IdKey = Me.IdKey
      tmpPaymentPractice.PaymentPractice = Me.PaymentPractice
      tmpPaymentPractice.PaymentCharacter = Me.PaymentCharacter
      tmpPaymentPractice.PaymentIncoming = Me.PaymentIncoming
      tmpPaymentPractice.PaymentOutgoing = Me.PaymentOutgoing
      tmpPaymentPractice.PaymentOutgoingRelease = Me.PaymentOutgoingRelease
      tmpPaymentPractice.DataMediumExchange = Me.DataMediumExchange

      tmpPaymentPractice.CashDiscountPeriod1 = Me.CashDiscountPeriod1
      tmpPaymentPractice.CashDiscount1 = Me.CashDiscount1
      tmpPaymentPractice.CashDiscountPeriod2 = Me.CashDiscountPeriod2
      tmpPaymentPractice.CashDiscount2 = Me.CashDiscount2
      tmpPaymentPractice.CashDiscountPeriodComplete = Me.CashDiscountPeriodComplete
      tmpPaymentPractice.CashDiscountComplete = Me.CashDiscountComplete
      tmpPaymentPractice.Header = Me.Header
      tmpPaymentPractice.Footer = Me.Footer
      tmpPaymentPractice.PartPayment = Me.PartPayment
      tmpPaymentPractice.CashOnDeliveryCharge = Me.CashOnDeliveryCharge
      tmpPaymentPractice.CashOnDeliveryChargeGross = Me.CashOnDeliveryChargeGross
      tmpPaymentPractice.CashOnDeliveryChargeGrossInput = Me.CashOnDeliveryChargeGrossInput
      tmpPaymentPractice.NoneCostOfDelivery = Me.NoneCostOfDelivery

      tmpPaymentPractice.ValutaDays = Me.ValutaDays
      ' Requires clsCSDate_ValutaDate to be non-null; the constructor guarantees this, but
      ' assigning Nothing afterwards would make this line throw.
      tmpPaymentPractice.clsCSDate_ValutaDate = CType(Me.clsCSDate_ValutaDate.Clone, clsCSDate)


      tmpPaymentPractice.clsCSDate_DueDate1 = CType(Me.clsCSDate_DueDate1.Clone, clsCSDate)
      tmpPaymentPractice.clsCSDate_DueDate2 = CType(Me.clsCSDate_DueDate2.Clone, clsCSDate)
      tmpPaymentPractice.clsCSDate_DueDateComplete = CType(Me.clsCSDate_DueDateComplete.Clone, clsCSDate)

      ' Both icon arrays are shared between original and copy, not duplicated.
      tmpPaymentPractice.Icon = Me.Icon
      tmpPaymentPractice.IconShop = Me.IconShop

      tmpPaymentPractice.IdKeyExtern = Me.IdKeyExtern

      tmpPaymentPractice.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpPaymentPractice
    End Function

#Region "SqlStatements"

    ''' <summary>
    ''' Get sql fields as string 
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <returns>string with all fields</returns>
    Public Shared Function getSqlFieldsString(prefix As String) As String
      ' Lists every A_ZahlungArt column the class loads from SQL, each aliased to "prefix.Column"
      ' and followed by ", "; the date fields are not among them.
      Dim tmpReturnString As New Text.StringBuilder
      'A_ZahlungArt
      tmpReturnString.Append(prefix & ".ZArt_IdKey" & " AS [" & prefix & ".ZArt_IdKey], ")
      tmpReturnString.Append(prefix & ".ZArt_Art" & " AS [" & prefix & ".ZArt_Art], ")
      ' Holds the value that becomes the enumPaymentCharacter in PaymentCharacter.
      tmpReturnString.Append(prefix & ".ZArt_ZahlungsArt" & " AS [" & prefix & ".ZArt_ZahlungsArt], ")

      tmpReturnString.Append(prefix & ".ZArt_Eingang" & " AS [" & prefix & ".ZArt_Eingang], ")
      tmpReturnString.Append(prefix & ".ZArt_Ausgang" & " AS [" & prefix & ".ZArt_Ausgang], ")
      tmpReturnString.Append(prefix & ".ZArt_ErwarteFreigabe" & " AS [" & prefix & ".ZArt_ErwarteFreigabe], ")
      tmpReturnString.Append(prefix & ".ZArt_DTA" & " AS [" & prefix & ".ZArt_DTA], ")

      tmpReturnString.Append(prefix & ".ZArt_SkFrist1" & " AS [" & prefix & ".ZArt_SkFrist1], ")
      tmpReturnString.Append(prefix & ".ZArt_Sk1" & " AS [" & prefix & ".ZArt_Sk1], ")
      tmpReturnString.Append(prefix & ".ZArt_SkFrist2" & " AS [" & prefix & ".ZArt_SkFrist2], ")
      tmpReturnString.Append(prefix & ".ZArt_Sk2" & " AS [" & prefix & ".ZArt_Sk2], ")
      tmpReturnString.Append(prefix & ".ZArt_SkFristGes" & " AS [" & prefix & ".ZArt_SkFristGes], ")
      tmpReturnString.Append(prefix & ".ZArt_SkGes" & " AS [" & prefix & ".ZArt_SkGes], ")

      tmpReturnString.Append(prefix & ".ZArt_KopfText" & " AS [" & prefix & ".ZArt_KopfText], ")
      tmpReturnString.Append(prefix & ".ZArt_FussText" & " AS [" & prefix & ".ZArt_FussText], ")
      tmpReturnString.Append(prefix & ".ZArt_Teilzahlungen" & " AS [" & prefix & ".ZArt_Teilzahlungen], ")
      tmpReturnString.Append(prefix & ".ZArt_NNGebuehr" & " AS [" & prefix & ".ZArt_NNGebuehr], ")
      tmpReturnString.Append(prefix & ".ZArt_NNGebuehrBrutto" & " AS [" & prefix & ".ZArt_NNGebuehrBrutto], ")
      tmpReturnString.Append(prefix & ".ZArt_NNGebuehrBruttoEingabe" & " AS [" & prefix & ".ZArt_NNGebuehrBruttoEingabe], ")
      tmpReturnString.Append(prefix & ".ZArt_KeineVersandkosten" & " AS [" & prefix & ".ZArt_KeineVersandkosten], ")

      tmpReturnString.Append(prefix & ".ZArt_Icon" & " AS [" & prefix & ".ZArt_Icon], ")
      tmpReturnString.Append(prefix & ".ZArt_IconShop" & " AS [" & prefix & ".ZArt_IconShop], ")
      ' Last column in the list; it still ends in ", " like the others.
      tmpReturnString.Append(prefix & ".ZArt_IdKey_Extern" & " AS [" & prefix & ".ZArt_IdKey_Extern], ")

      Return tmpReturnString.ToString
    End Function

#End Region


#Region "CSDBLayer3  DBTable, DBPrimaryField"
    ''' <summary>
    ''' Get DBTable Objectname
    ''' </summary>
    ''' <returns>Name of DBTable</returns>
    Public ReadOnly Property dbTableName()
      Get
        ' Table name A_ZahlungArt, returned as Object since the property declares no type.
        Return "A_ZahlungArt"
      End Get
    End Property

    ''' <summary>
    ''' Get primary key, Value is IdKey
    ''' </summary>
    ''' <returns>primary key, Value is IdKey</returns>
    Public ReadOnly Property dbPrimaryFieldName()
      Get
        Return "ZArt_IdKey"
      End Get
    End Property

#End Region

  End Class

#End Region


#Region "Delivery Condition"

  ''' <summary>
  ''' Delivery condition record for table A_LieferArt: a free-delivery limit and a surcharge, each
  ''' as net and gross amounts with a flag for the entered form, plus a percent-or-sum selector.
  ''' </summary>
  Public Class clsDeliveryCondition
    Implements ICloneable


    Public IdKey As Long                    'LfArt_IdKey
    Public DeliveryCondition As String        'LfArt_Art

    'FreiGrenze
    Public FreeBorder_NetSum As Decimal
    ''' <summary>
    ''' Gross form of the free limit; FreeBorder_GrossInput records whether the gross value was
    ''' entered.
    ''' </summary>
    Public FreeBorder_GrossSum As Decimal
    Public FreeBorder_GrossInput As Boolean

    ''' <summary>
    ''' Typed as enumInputCharacter and stored in LfArt_ProzSum; it starts at None.
    ''' </summary>
    Public PercentSum As enumInputCharacter           'LfArt_ProzSum
    Public AdditionValue As Decimal            'LfArt_Zuschlag

    Public AdditionValueGross As Decimal        'LfArt_ZuschlagBrutto
    Public GrossInput As Boolean                'LfArt_BruttoEingabe

    ''' <summary>
    ''' The constructor does not set this, so it is Nothing until assigned or loaded.
    ''' </summary>
    Public Icon As Byte()                           'LfArt_Icon


    Public clsSaveInfo As clsSaveInfo
    '---

    Public Sub New()
      'Initialisierung für InitIdKey = -1
      IdKey = -1

      ' Amounts start at zero and both gross-input flags at False, so a new condition has no
      ' limit, no surcharge and net entry.
      DeliveryCondition = ""
      FreeBorder_NetSum = 0
      FreeBorder_GrossSum = 0
      FreeBorder_GrossInput = False
      PercentSum = enumInputCharacter.None
      AdditionValue = 0
      AdditionValueGross = 0
      GrossInput = False

    End Sub

    Public Overrides Function ToString() As String
      Return DeliveryCondition
    End Function

    ''' <summary>
    ''' Copies each field; save info is cloned when present, and the icon array is shared.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpDeliveryCondition As New clsDeliveryCondition

      tmpDeliveryCondition.IdKey = Me.IdKey
      tmpDeliveryCondition.DeliveryCondition = Me.DeliveryCondition
      tmpDeliveryCondition.FreeBorder_NetSum = Me.FreeBorder_NetSum
      tmpDeliveryCondition.FreeBorder_GrossSum = Me.FreeBorder_GrossSum
      tmpDeliveryCondition.FreeBorder_GrossInput = Me.FreeBorder_GrossInput
      tmpDeliveryCondition.PercentSum = Me.PercentSum
      tmpDeliveryCondition.AdditionValue = Me.AdditionValue
      tmpDeliveryCondition.AdditionValueGross = Me.AdditionValueGross
      tmpDeliveryCondition.GrossInput = Me.GrossInput

      tmpDeliveryCondition.Icon = Me.Icon

      ' A source without save info gives a copy without save info.
      tmpDeliveryCondition.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpDeliveryCondition
    End Function

#Region "SqlStatements"
    ''' <summary>
    ''' Get sql fields as string 
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <returns>string with all fields</returns>
    Public Shared Function getSqlFieldsString(prefix As String) As String
      ' Select list for A_LieferArt; LfArt_ProzSum comes after the surcharge columns, so the order
      ' of the list differs from the field order in the class.
      Dim tmpReturnString As New Text.StringBuilder
      'A_Lieferart
      tmpReturnString.Append(prefix & ".LfArt_IdKey" & " AS [" & prefix & ".LfArt_IdKey], ")
      tmpReturnString.Append(prefix & ".LfArt_Art" & " AS [" & prefix & ".LfArt_Art], ")

      ' The three LfArt_FreiGrenze columns are read along with the others under the same prefixed
      ' aliases.
      tmpReturnString.Append(prefix & ".LfArt_FreiGrenze" & " AS [" & prefix & ".LfArt_FreiGrenze], ")
      tmpReturnString.Append(prefix & ".LfArt_FreiGrenzeBrutto" & " AS [" & prefix & ".LfArt_FreiGrenzeBrutto], ")
      tmpReturnString.Append(prefix & ".LfArt_FreiGrenzeBruttoEingabe" & " AS [" & prefix & ".LfArt_FreiGrenzeBruttoEingabe], ")
      tmpReturnString.Append(prefix & ".LfArt_Zuschlag" & " AS [" & prefix & ".LfArt_Zuschlag], ")
      tmpReturnString.Append(prefix & ".LfArt_ZuschlagBrutto" & " AS [" & prefix & ".LfArt_ZuschlagBrutto], ")
      tmpReturnString.Append(prefix & ".LfArt_BruttoEingabe" & " AS [" & prefix & ".LfArt_BruttoEingabe], ")
      tmpReturnString.Append(prefix & ".LfArt_ProzSum" & " AS [" & prefix & ".LfArt_ProzSum], ")

      tmpReturnString.Append(prefix & ".LfArt_Icon" & " AS [" & prefix & ".LfArt_Icon], ")

      Return tmpReturnString.ToString
    End Function

#End Region


#Region "CSDBLayer3  DBTable, DBPrimaryField"
    ''' <summary>
    ''' Get DBTable Objectname
    ''' </summary>
    ''' <returns>Name of DBTable</returns>
    Public ReadOnly Property dbTableName()
      Get
        ' Table name, spelled A_LieferArt here.
        Return "A_LieferArt"
      End Get
    End Property

    ''' <summary>
    ''' Get primary key, Value is IdKey
    ''' </summary>
    ''' <returns>primary key, Value is IdKey</returns>
    Public ReadOnly Property dbPrimaryFieldName()
      Get
        Return "LfArt_IdKey"
      End Get
    End Property

#End Region

  End Class

#End Region

#Region "Versandarten (shipping methods)"

  ''' <summary>
  ''' Shipping method record for table A_VersandArt: a name, a short identifier and an icon.
  ''' </summary>
  Public Class clsDispatch
    Implements ICloneable


    Public IdKey As Long            'VsArt_IdKey
    Public Dispatch As String       'VsArt_Art
    ''' <summary>
    ''' Stored in VsArt_Kng; starts as an empty string.
    ''' </summary>
    Public Identifier As String     'VsArt_Kng
    Public Icon As Byte()           'VsArt_Icon

    Public clsSaveInfo As clsSaveInfo
    '---

    Public Sub New()
      'Initialisierung für InitIdKey = -1
      IdKey = -1
      ' The icon is left unset, so it stays Nothing until loaded.
      Dispatch = ""
      Identifier = ""
    End Sub

    Public Overrides Function ToString() As String
      Return Dispatch
    End Function

    ''' <summary>
    ''' Copies key, name, identifier and icon reference, and clones save info when present.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpDispatch As New clsDispatch


      tmpDispatch.IdKey = Me.IdKey
      tmpDispatch.Dispatch = Me.Dispatch
      tmpDispatch.Identifier = Me.Identifier
      tmpDispatch.Icon = Me.Icon

      tmpDispatch.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpDispatch
    End Function

#Region "SqlStatements"

    ''' <summary>
    ''' Get sql fields as string 
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <returns>string with all fields</returns>
    Public Shared Function getSqlFieldsString(prefix As String) As String
      ' Four VsArt columns, each aliased to its prefixed name and followed by ", ".
      Dim tmpReturnString As New Text.StringBuilder
      'A_VersandArt
      tmpReturnString.Append(prefix & ".VsArt_IdKey" & " AS [" & prefix & ".VsArt_IdKey], ")
      tmpReturnString.Append(prefix & ".VsArt_Art" & " AS [" & prefix & ".VsArt_Art], ")
      tmpReturnString.Append(prefix & ".VsArt_Kng" & " AS [" & prefix & ".VsArt_Kng], ")
      tmpReturnString.Append(prefix & ".VsArt_Icon" & " AS [" & prefix & ".VsArt_Icon], ")

      Return tmpReturnString.ToString
    End Function

    ''' <summary>
    ''' Get JoinString for all fields
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="tmpSourceIdField">Fieldname for join source Id</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns>JoinString</returns>
    Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
      ' Unlike the other classes, this builds both the main join and the save-info joins inline,
      ' without a separate helper.
      Dim tmpReturnString As New Text.StringBuilder
      ' Joins the caller's foreign-key column to VsArt_IdKey; a missing or deleted shipping method
      ' leaves the outer row with NULL shipping columns.
      tmpReturnString.Append("LEFT JOIN A_VersandArt As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".VsArt_IdKey And " & prefix & ".LoeschDat Is NULL ")
      ' With getSaveInfo True, adds the same two A_Haupt joins (prefix+"Neu", prefix+"Ae") used
      ' elsewhere; with False it appends nothing.
      tmpReturnString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
      Return tmpReturnString.ToString
    End Function

#End Region


#Region "CSDBLayer3  DBTable, DBPrimaryField"
    ''' <summary>
    ''' Get DBTable Objectname
    ''' </summary>
    ''' <returns>Name of DBTable</returns>
    Public ReadOnly Property dbTableName()
      Get
        ' Table name A_VersandArt, returned as Object.
        Return "A_VersandArt"
      End Get
    End Property

    ''' <summary>
    ''' Get primary key, Value is IdKey
    ''' </summary>
    ''' <returns>primary key, Value is IdKey</returns>
    Public ReadOnly Property dbPrimaryFieldName()
      Get
        Return "VsArt_IdKey"
      End Get
    End Property

#End Region

  End Class

#End Region

#Region "Merkmale Docs"

  ''' <summary>
  ''' Klasse T_Merkmal, use with JSON-Import and JSON-Export
  ''' </summary>
  <Serializable()>
  Public Class clsDocumentNote
    Implements ICloneable

#Region "Declarations Merkmal"
    'Selected = -2, not -1
    Public IdKey As Long             'Mrk_IdKey
    ''' <summary>
    ''' Text of a note from A_BelegMerkmal; the record is marked Serializable, unlike the other
    ''' classes here.
    ''' </summary>
    Public DocumentNote As String    'Mrk_Merkmal
    Public Icon As Byte()            'Mrk_Icon

    Public clsSaveInfo As clsSaveInfo
    '---

#End Region

    ''' <summary>
    ''' Starts the key at -2 rather than the -1 used by the other records, which the Input and
    ''' InputOk checks below rely on.
    ''' </summary>
    Public Sub New()
      IdKey = -2
      DocumentNote = ""
    End Sub

    ''' <summary>
    ''' True when the key is positive, -1 or -2, or when the note has text after trimming; for
    ''' example IdKey 0 with "  " gives False, and IdKey 0 with "x" gives True.
    ''' </summary>
    Public ReadOnly Property Input() As Boolean
      Get
        ' The Trim call needs DocumentNote to be non-null, which the constructor ensures by
        ' starting it as "".
        If IdKey > 0 Or IdKey = -1 Or IdKey = -2 Or DocumentNote.Trim.Length > 0 Then Return True
        Return False
      End Get
    End Property

    ''' <summary>
    ''' Depends only on the key: True for any key of 0 or more and for -2. For example, -1 gives
    ''' False, while a new instance (-2) gives True.
    ''' </summary>
    Public ReadOnly Property InputOk() As Boolean
      Get
        If IdKey > 0 Or IdKey > -1 Or IdKey = -2 Then Return True Else Return False
      End Get
    End Property

    ''' <summary>
    ''' Copies key, text and icon reference; save info is cloned only when present.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpDocumentNote As New clsDocumentNote

      tmpDocumentNote.IdKey = Me.IdKey
      tmpDocumentNote.DocumentNote = Me.DocumentNote
      tmpDocumentNote.Icon = Me.Icon

      tmpDocumentNote.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpDocumentNote
    End Function

    ''' <summary>
    ''' Returns the note text, so text conversion of the object shows the note itself.
    ''' </summary>
    Public Overrides Function ToString() As String
      Return DocumentNote
    End Function

#Region "SqlStatements"

    ''' <summary>
    ''' Get sql fields as string 
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <returns>string with all fields</returns>
    Public Shared Function getSqlFieldsString(prefix As String) As String
      ' Three A_BelegMerkmal columns under prefixed aliases, each followed by ", ".
      Dim tmpReturnString As New Text.StringBuilder
      'A_BelegMerkmal
      tmpReturnString.Append(prefix & ".Mrk_IdKey" & " AS [" & prefix & ".Mrk_IdKey], ")
      tmpReturnString.Append(prefix & ".Mrk_Merkmal" & " AS [" & prefix & ".Mrk_Merkmal], ")
      tmpReturnString.Append(prefix & ".Mrk_Icon" & " AS [" & prefix & ".Mrk_Icon], ")
      Return tmpReturnString.ToString
    End Function

    ''' <summary>
    ''' Get fitting Sql-Statement for CSDbLayer3
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns></returns>
    Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
      ' Adds the save info columns under the same prefix when getSaveInfo is True; otherwise it
      ' returns the plain field list.
      Dim tmpReturnString As New Text.StringBuilder
      tmpReturnString.Append(getSqlFieldsString(prefix))
      tmpReturnString.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
      Return tmpReturnString.ToString
    End Function


    ''' <summary>
    ''' Get JoinString for all fields
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="tmpSourceIdField">Fieldname for join source Id</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns>JoinString</returns>
    Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
      ' Main join followed by the optional save-info joins.
      Dim tmpReturnString As New Text.StringBuilder
      ' Joins the caller's source column to Mrk_IdKey; a deleted or missing note yields NULL note
      ' columns without dropping the outer row.
      tmpReturnString.Append("LEFT JOIN A_BelegMerkmal AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Mrk_IdKey AND " & prefix & ".LoeschDat IS NULL ")
      tmpReturnString.Append(getSqlBlockJoinString(prefix, getSaveInfo))
      Return tmpReturnString.ToString
    End Function

    ''' <summary>
    ''' Get JoinString for all fields in clsSaveInfo
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns>JoinString</returns>
    Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
      ' Yields both A_Haupt joins under prefix+"Neu" and prefix+"Ae" when getSaveInfo is True, or
      ' an empty string otherwise.
      Dim tmpReturnString As New Text.StringBuilder
      tmpReturnString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
      Return tmpReturnString.ToString
    End Function

#End Region


#Region "CSDBLayer3  DBTable, DBPrimaryField"
    ''' <summary>
    ''' Get DBTable Objectname
    ''' </summary>
    ''' <returns>Name of DBTable</returns>
    Public ReadOnly Property dbTableName()
      Get
        ' Table name A_BelegMerkmal, returned as Object.
        Return "A_BelegMerkmal"
      End Get
    End Property

    ''' <summary>
    ''' Get primary key, Value is IdKey
    ''' </summary>
    ''' <returns>primary key, Value is IdKey</returns>
    Public ReadOnly Property dbPrimaryFieldName()
      Get
        Return "Mrk_IdKey"
      End Get
    End Property

#End Region

  End Class
#End Region

#Region "Projects"

  ''' <summary>
  ''' Project record for table A_Projekt with name, number, info, a completed flag, a start and end
  ''' date, and an icon; it has no SQL builders, only table and key names.
  ''' </summary>
  Public Class clsProject
    Implements ICloneable

    Public IdKey As Long                       'Proj_IdKey
    Public Project As String                   'Proj_Project
    Public Number As String                       'Proj_Nummer
    Public Info As String                         'Proj_Info
    Public Completed As Boolean                   'Proj_Abgeschlossen
    ''' <summary>
    ''' Both date objects are created by the constructor, and Clone calls Clone on them without a
    ''' null check.
    ''' </summary>
    Public clsCSDate_StartDate As clsCSDate 'Proj_DatumVon
    Public clsCSDate_EndDate As clsCSDate    'Proj_DatumBis
    Public Icon As Byte()                         'Proj_Icon

    Public clsSaveInfo As clsSaveInfo
    '---

    Public Sub New()
      'Initialisierung für InitIdKey = -1
      IdKey = -1
      Project = ""
      Number = ""
      Info = ""
      Completed = False
      ' Creating the dates here keeps Clone from throwing on a newly built project.
      clsCSDate_StartDate = New clsCSDate
      clsCSDate_EndDate = New clsCSDate

    End Sub

    ''' <summary>
    ''' Scalars are copied, the dates and save info are cloned into new objects, and the icon array
    ''' is shared.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpProject As New clsProject

      tmpProject.IdKey = Me.IdKey
      tmpProject.Project = Me.Project
      tmpProject.Number = Me.Number
      tmpProject.Info = Me.Info
      tmpProject.Completed = Me.Completed

      ' Would throw if clsCSDate_StartDate had been set to Nothing after construction.
      tmpProject.clsCSDate_StartDate = CType(Me.clsCSDate_StartDate.Clone, clsCSDate)
      tmpProject.clsCSDate_EndDate = CType(Me.clsCSDate_EndDate.Clone, clsCSDate)

      tmpProject.Icon = Me.Icon

      tmpProject.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpProject
    End Function


#Region "CSDBLayer3  DBTable, DBPrimaryField"
    ''' <summary>
    ''' Get DBTable Objectname
    ''' </summary>
    ''' <returns>Name of DBTable</returns>
    Public ReadOnly Property dbTableName()
      Get
        ' Table name A_Projekt, returned as Object.
        Return "A_Projekt"
      End Get
    End Property

    ''' <summary>
    ''' Get primary key, Value is IdKey
    ''' </summary>
    ''' <returns>primary key, Value is IdKey</returns>
    Public ReadOnly Property dbPrimaryFieldName()
      Get
        Return "Proj_IdKey"
      End Get
    End Property

#End Region

  End Class

#End Region

#Region "Objects"

  ''' <summary>
  ''' Object record for table A_Objekt with a name and an icon.
  ''' </summary>
  Public Class clsObject
    Implements ICloneable

    Public IdKey As Long           'Obj_IdKey
    ''' <summary>
    ''' The brackets let the keyword Object serve as a field name.
    ''' </summary>
    Public [Object] As String      'Obj_Objekt
    Public Icon As Byte()          'Obj_Icon


    Public clsSaveInfo As clsSaveInfo
    '---

    Public Sub New()
      'Initialisierung für InitIdKey = -1
      IdKey = -1
      ' Starts empty; the icon is left as Nothing.
      [Object] = ""
    End Sub

    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpObject As New clsObject
      tmpObject.IdKey = Me.IdKey
      ' After a dot, a keyword can be used as a member name without brackets, so this assigns the
      ' [Object] field.
      tmpObject.Object = Me.Object
      tmpObject.Icon = Me.Icon

      tmpObject.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpObject
    End Function

#Region "CSDBLayer3  DBTable, DBPrimaryField"
    ''' <summary>
    ''' Get DBTable Objectname
    ''' </summary>
    ''' <returns>Name of DBTable</returns>
    Public ReadOnly Property dbTableName()
      Get
        ' Table name A_Objekt, returned as Object.
        Return "A_Objekt"
      End Get
    End Property

    ''' <summary>
    ''' Get primary key, Value is IdKey
    ''' </summary>
    ''' <returns>primary key, Value is IdKey</returns>
    Public ReadOnly Property dbPrimaryFieldName()
      Get
        Return "Obj_IdKey"
      End Get
    End Property

#End Region

  End Class

#End Region

#Region "Saison"
  ''' <summary>
  ''' Season record for table A_Saison with a name and an icon; no SQL builders are defined for it.
  ''' </summary>
  Public Class clsSaison
    Implements ICloneable


    Public IdKey As Long           'Saison_IdKey
    Public Saison As String        'Saison_Bezeichnung
    Public Icon As Byte()          'Saison_Icon

    Public clsSaveInfo As clsSaveInfo
    '---

    Public Sub New()
      'Initialisierung für InitIdKey = -1
      IdKey = -1
      Saison = ""
    End Sub

    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpSaison As New clsSaison

      ' Copies the key, the name and the icon reference; save info is cloned below when present.
      tmpSaison.IdKey = Me.IdKey
      tmpSaison.Saison = Me.Saison
      tmpSaison.Icon = Me.Icon

      tmpSaison.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpSaison
    End Function


#Region "CSDBLayer3  DBTable, DBPrimaryField"
    ''' <summary>
    ''' Get DBTable Objectname
    ''' </summary>
    ''' <returns>Name of DBTable</returns>
    Public ReadOnly Property dbTableName()
      Get
        ' Table name A_Saison, returned as Object.
        Return "A_Saison"
      End Get
    End Property

    ''' <summary>
    ''' Get primary key, Value is IdKey
    ''' </summary>
    ''' <returns>primary key, Value is IdKey</returns>
    Public ReadOnly Property dbPrimaryFieldName()
      Get
        Return "Saison_IdKey"
      End Get
    End Property

#End Region

  End Class

#End Region

#Region "Help of sale"
  ''' <summary>
  ''' Klasse Verkaufshilfe, use with JSON-Import and JSON-Export
  ''' </summary>
  Public Class clsHelpForSale
    Implements ICloneable

#Region "Declarations Verkaufshilfe"


    ''' <summary>
    ''' Matchcode holds the text stored in Vkh_Verkaufshilfe, and ToString returns it.
    ''' </summary>
    Public IdKey As Long         'Vkh_IdKey
    Public Matchcode As String   'Vkh_Verkaufshilfe
    Public Icon As Byte()        'Vkh_Icon

    Public clsSaveInfo As clsSaveInfo
    '---

#End Region

    ''' <summary>
    ''' Sets the key to -1 and the text to ""; the icon stays Nothing.
    ''' </summary>
    Public Sub New()

      IdKey = -1
      Matchcode = ""

    End Sub

    ''' <summary>
    ''' Copies key, text and icon reference, and clones save info only when present.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpHelpForSale As New clsHelpForSale


      tmpHelpForSale.IdKey = Me.IdKey
      tmpHelpForSale.Matchcode = Me.Matchcode
      tmpHelpForSale.Icon = Me.Icon

      tmpHelpForSale.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpHelpForSale
    End Function

    ''' <summary>
    ''' Returns Matchcode, so the record shows as its text wherever it is converted to a string.
    ''' </summary>
    Public Overrides Function ToString() As String
      Return Matchcode
    End Function

#Region "SqlStatements"

    ''' <summary>
    ''' Get sql fields as string 
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <returns>string with all fields</returns>
    Public Shared Function getSqlFieldsString(prefix As String) As String
      ' Three A_Verkaufshilfe columns, each aliased and followed by ", ".
      Dim tmpReturnString As New Text.StringBuilder
      'A_Verkaufshilfe
      tmpReturnString.Append(prefix & ".Vkh_IdKey" & " AS [" & prefix & ".Vkh_IdKey], ")
      tmpReturnString.Append(prefix & ".Vkh_Verkaufshilfe" & " AS [" & prefix & ".Vkh_Verkaufshilfe], ")
      tmpReturnString.Append(prefix & ".Vkh_Icon" & " AS [" & prefix & ".Vkh_Icon], ")
      Return tmpReturnString.ToString
    End Function

    ''' <summary>
    ''' Get fitting Sql-Statement for CSDbLayer3
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns></returns>
    Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
      ' Field list plus, when getSaveInfo is True, the save info columns under the same prefix.
      Dim tmpReturnString As New Text.StringBuilder
      tmpReturnString.Append(getSqlFieldsString(prefix))
      tmpReturnString.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
      Return tmpReturnString.ToString
    End Function


    ''' <summary>
    ''' Get JoinString for all fields
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="tmpSourceIdField">Fieldname for join source Id</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns>JoinString</returns>
    Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
      ' Main join followed by the optional save-info joins, both built on the same alias.
      Dim tmpReturnString As New Text.StringBuilder
      ' Joins on Vkh_IdKey with a LoeschDat IS NULL test in the ON clause, so deleted entries act
      ' as missing and the outer row is kept.
      tmpReturnString.Append("LEFT JOIN A_Verkaufshilfe AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Vkh_IdKey AND " & prefix & ".LoeschDat IS NULL ")
      tmpReturnString.Append(getSqlBlockJoinString(prefix, getSaveInfo))
      Return tmpReturnString.ToString
    End Function

    ''' <summary>
    ''' Get JoinString for all fields in clsSaveInfo
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns>JoinString</returns>
    Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
      ' Two A_Haupt joins under prefix+"Neu" and prefix+"Ae" when requested; otherwise an empty
      ' string.
      Dim tmpReturnString As New Text.StringBuilder
      tmpReturnString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
      Return tmpReturnString.ToString
    End Function

#End Region


#Region "CSDBLayer3  DBTable, DBPrimaryField"
    ''' <summary>
    ''' Get DBTable Objectname
    ''' </summary>
    ''' <returns>Name of DBTable</returns>
    Public ReadOnly Property dbTableName()
      Get
        ' Table name A_Verkaufshilfe, returned as Object.
        Return "A_Verkaufshilfe"
      End Get
    End Property

    ''' <summary>
    ''' Get primary key, Value is IdKey
    ''' </summary>
    ''' <returns>primary key, Value is IdKey</returns>
    Public ReadOnly Property dbPrimaryFieldName()
      Get
        Return "Vkh_IdKey"
      End Get
    End Property

#End Region

  End Class
#End Region

#Region "Container"
  ''' <summary>
  ''' Klasse A_Container
  ''' </summary>
  Public Class clsContainer
    Implements ICloneable

#Region "Declarations Container"

    ''' <summary>
    ''' Container record for table A_Container with a name, a decimal volume and an icon.
    ''' </summary>
    Public IdKey As Long           'Cont_IdKey
    Public Matchcode As String     'Cont_Bezeichnung
    ''' <summary>
    ''' Decimal volume read from Cont_Volumen; it starts at 0.
    ''' </summary>
    Public Volume As Decimal       'Cont_Volumen
    Public Icon As Byte()          'Cont_Icon

    Public clsSaveInfo As clsSaveInfo
    '---

#End Region

    ''' <summary>
    ''' Key -1, empty name and zero volume; the icon stays Nothing.
    ''' </summary>
    Public Sub New()
      IdKey = -1
      Matchcode = ""
      Volume = 0
    End Sub

    ''' <summary>
    ''' Copies key, name, volume and icon reference; save info is cloned when present.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpContainer As New clsContainer

      tmpContainer.IdKey = Me.IdKey
      tmpContainer.Matchcode = Me.Matchcode
      tmpContainer.Volume = Me.Volume
      tmpContainer.Icon = Me.Icon

      tmpContainer.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpContainer
    End Function


#Region "SqlStatements"

    ''' <summary>
    ''' Get sql fields as string 
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <returns>string with all fields</returns>
    Public Shared Function getSqlFieldsString(prefix As String) As String
      ' Four A_Container columns under prefixed aliases, each followed by ", ".
      Dim tmpReturnString As New Text.StringBuilder
      'A_Container
      tmpReturnString.Append(prefix & ".Cont_IdKey" & " AS [" & prefix & ".Cont_IdKey], ")
      tmpReturnString.Append(prefix & ".Cont_Bezeichnung" & " AS [" & prefix & ".Cont_Bezeichnung], ")
      tmpReturnString.Append(prefix & ".Cont_Volumen" & " AS [" & prefix & ".Cont_Volumen], ")
      tmpReturnString.Append(prefix & ".Cont_Icon" & " AS [" & prefix & ".Cont_Icon], ")
      Return tmpReturnString.ToString
    End Function

    ''' <summary>
    ''' Get fitting Sql-Statement for CSDbLayer3
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns></returns>
    Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
      ' Adds the save info columns with the same prefix when getSaveInfo is True.
      Dim tmpReturnString As New Text.StringBuilder
      tmpReturnString.Append(getSqlFieldsString(prefix))
      tmpReturnString.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
      Return tmpReturnString.ToString
    End Function


    ''' <summary>
    ''' Get JoinString for all fields
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="tmpSourceIdField">Fieldname for join source Id</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns>JoinString</returns>
    Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
      ' Main container join, then the optional save-info joins.
      Dim tmpReturnString As New Text.StringBuilder
      ' Soft-deleted containers are filtered in the ON clause, so the outer row is kept with NULL
      ' container columns.
      tmpReturnString.Append("LEFT JOIN A_Container AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Cont_IdKey AND " & prefix & ".LoeschDat IS NULL ")
      tmpReturnString.Append(getSqlBlockJoinString(prefix, getSaveInfo))
      Return tmpReturnString.ToString
    End Function

    ''' <summary>
    ''' Get JoinString for all fields in clsSaveInfo
    ''' </summary>
    ''' <param name="prefix">Prefix for fieldname</param>
    ''' <param name="getSaveInfo">Info is with sql statement</param>
    ''' <returns>JoinString</returns>
    Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
      ' Same pair of A_Haupt joins as the other records, aliased prefix+"Neu" and prefix+"Ae".
      Dim tmpReturnString As New Text.StringBuilder
      tmpReturnString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
      Return tmpReturnString.ToString
    End Function

#End Region

#Region "CSDBLayer3  DBTable, DBPrimaryField"
    ''' <summary>
    ''' Get DBTable Objectname
    ''' </summary>
    ''' <returns>Name of DBTable</returns>
    Public ReadOnly Property dbTableName()
      Get
        ' Table name A_Container, returned as Object.
        Return "A_Container"
      End Get
    End Property

    ''' <summary>
    ''' Get primary key, Value is IdKey
    ''' </summary>
    ''' <returns>primary key, Value is IdKey</returns>
    Public ReadOnly Property dbPrimaryFieldName()
      Get
        Return "Cont_IdKey"
      End Get
    End Property

#End Region

  End Class
#End Region

#Region "images"
  Partial Public Class clsImage
    Implements ICloneable

    ''' <summary>
    ''' Image record with a name, the full image bytes and a separate icon; here it has neither SQL
    ''' builders nor table and key names.
    ''' </summary>
    Public IdKey As Long                       'Img_IdKey
    Public ImageName As String                'Img_Name
    ''' <summary>
    ''' Full image data held as a byte array next to the smaller Icon field.
    ''' </summary>
    Public ImageOriginal As Byte()             'Img_Image
    Public Icon As Byte()                      'Img_Icon


    Public clsSaveInfo As clsSaveInfo
    '---

    Public Sub New()
      'Initialisierung für InitIdKey = -1
      IdKey = -1

      ' Only the key and name are set; both byte arrays stay Nothing until assigned.
      ImageName = ""
    End Sub

    ''' <summary>
    ''' Copies the key and the name; the two byte arrays are shared with the original, and save info
    ''' is cloned when present.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements ICloneable.Clone
      Dim tmpImage As New clsImage

      tmpImage.IdKey = Me.IdKey
      tmpImage.ImageName = Me.ImageName
      ' Only the reference is copied, so a large image is not duplicated, but in-place edits to
      ' its bytes affect both objects.
      tmpImage.ImageOriginal = Me.ImageOriginal
      tmpImage.Icon = Me.Icon

      tmpImage.clsSaveInfo = CType(If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone), clsSaveInfo)

      Return tmpImage
    End Function

  End Class

#End Region

#End Region

End Class
