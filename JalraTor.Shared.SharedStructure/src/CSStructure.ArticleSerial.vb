' Defines the data records for article production steps, serial numbers, the documents tied to a
' serial number, serial-number settings and additional article info, all nested in CSStructure.
' The production and serial classes build SQL text. Their field methods return SELECT column lists
' and their join methods return LEFT JOIN chains, both keyed on a caller-supplied alias prefix.
' Each column is aliased as the bracketed "prefix.column" text, so a result column carries its
' table alias in its name. The Clone methods call Clone on nested objects instead of sharing their
' references. clsSaveInfo is the one member that may be Nothing, and the clones that copy it check
' for that.
Imports System.Text


Partial Public Class CSStructure




    Partial Public Class clsArticleProductionInfo
        Implements ICloneable


        ''' <summary>
        ''' Builds the SELECT columns of the production table under alias prefix. With prefix "p",
        ''' the first entry is "p.ArtSubProd_IdKey AS [p.ArtSubProd_IdKey], ". Every entry,
        ''' including the last, ends in ", ", so further fragments can be appended directly and the
        ''' result still carries that trailing separator.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim strSql As New StringBuilder

            strSql.Append(prefix & ".ArtSubProd_IdKey AS [" & prefix & ".ArtSubProd_IdKey], ")
            strSql.Append(prefix & ".ArtSubProd_ArtIdKey AS [" & prefix & ".ArtSubProd_ArtIdKey], ")
            strSql.Append(prefix & ".ArtSubProd_ProdMitIdKey AS [" & prefix & ".ArtSubProd_ProdMitIdKey], ")
            strSql.Append(prefix & ".ArtSubProd_ArbSrtIdKey AS [" & prefix & ".ArtSubProd_ArbSrtIdKey], ")
            strSql.Append(prefix & ".ArtSubProd_GrpIdKey AS [" & prefix & ".ArtSubProd_GrpIdKey], ")
            strSql.Append(prefix & ".ArtSubProd_Zeit AS [" & prefix & ".ArtSubProd_Zeit], ")
            strSql.Append(prefix & ".ArtSubProd_Reihenfolge AS [" & prefix & ".ArtSubProd_Reihenfolge], ")
            strSql.Append(prefix & ".ArtSubProd_Beschreibung AS [" & prefix & ".ArtSubProd_Beschreibung], ")

            Return (strSql.ToString)
        End Function

        ''' <summary>
        ''' Combines the production columns with the columns of the related article,
        ''' means-of-production, work-step and group rows. Each related block uses a derived alias,
        ''' so prefix "p" yields pArt, pProdMit, pArbSrt and pGrp. These are the same aliases that
        ''' getSqlBlockJoinString joins, so the two methods must be called with the same prefix.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder

            strSql.Append(getSqlFieldsString(prefix))
            ' The boolean flag sequence matches the one passed to
            ' clsArticle.getSqlBlockCompleteJoinString in getSqlBlockJoinString, which keeps the
            ' selected article columns in line with the article tables actually joined; change
            ' both together.
            strSql.Append(CSStructure.clsArticle.getSqlBlockFieldsString(prefix & "Art", False, False, False, False, False, False, False, True, True, False, False, False, False, False, True, False))
            strSql.Append(CSStructure.clsMeansOfProduction.getSqlBlockFieldsString(prefix & "ProdMit", False))
            strSql.Append(CSStructure.clsWorkSteps.getSqlBlockFieldsString(prefix & "ArbSrt", False))
            strSql.Append(CSStructure.clsGroup.getSqlBlockFieldsString(prefix & "Grp", False))
            ' With getSaveInfo set, the clsSaveInfo columns are added under the bare prefix;
            ' getSqlBlockJoinString takes a matching flag that adds the save-info joins.
            strSql.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return (strSql.ToString)
        End Function

        ''' <summary>
        ''' Returns only the LEFT JOINs to the related tables. No join for the production table
        ''' itself is produced, so the surrounding query must already expose D_ArtikelSubProduktion
        ''' under the alias prefix, since every ON clause references prefix.ArtSubProd_* columns.
        ''' LanguageIdentifier is passed only to the article join.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String,
                                        LanguageIdentifier As String,
                                        getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder

            ' The article join matches pArt on p.ArtSubProd_ArtIdKey; because it is a LEFT JOIN,
            ' production rows with no matching article still appear, with NULL article columns.
            strSql.Append(CSStructure.clsArticle.getSqlBlockCompleteJoinString(CSStructure.enumJOIN.LeftJoin, prefix & "Art", prefix & ".ArtSubProd_ArtIdKey", False, False, False, False, False, False, False, True, True, False, False, False, False, False, True, LanguageIdentifier, False))
            strSql.Append(CSStructure.clsMeansOfProduction.getSqlBlockCompleteJoinString(prefix & "ProdMit", prefix & ".ArtSubProd_ProdMitIdKey", False))
            strSql.Append(CSStructure.clsWorkSteps.getSqlBlockCompleteJoinString(prefix & "ArbSrt", prefix & ".ArtSubProd_ArbSrtIdKey", False))
            strSql.Append(CSStructure.clsGroup.getSqlBlockCompleteJoinString(prefix & "Grp", prefix & ".ArtSubProd_GrpIdKey", False))
            ' With prefix "p", adds "LEFT JOIN A_Haupt AS pNeu ON p.NeuHptUserIdKey =
            ' pNeu.Hpt_IdKey AND pNeu.LoeschDat IS NULL" and the same for pAe on p.AeHptUserIdKey.
            ' The LoeschDat condition sits in the ON clause, so a non-NULL LoeschDat blanks the
            ' joined columns without dropping the row.
            strSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return (strSql.ToString)
        End Function


        ''' <summary>
        ''' Typed as Object though it always returns a String, so callers needing text must convert
        ''' it.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "D_ArtikelSubProduktion"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtSubProd_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds the customer and the order, delivery, bill and credit documents linked to a serial
    ''' number, each as an id, a date and a number.
    ''' </summary>
    Public Class clsArticleSerialDocumentInfo
        Implements ICloneable

        Public CustomerIdKey As String = ""
        Public CustomerMatchcode As String = ""

        ''' <summary>
        ''' Each document id starts at -1, while its number starts as an empty string and its date
        ''' as a fresh clsCSDate.
        ''' </summary>
        Public Order_IdKey As Long = -1
        Public Order_Date As New clsCSDate
        Public Order_Number As String = ""

        Public Delivery_IdKey As Long = -1
        Public Delivery_Date As New clsCSDate
        Public Delivery_Number As String = ""

        Public Bill_IdKey As Long = -1
        Public Bill_Date As New clsCSDate
        Public Bill_Number As String = ""

        Public Credit_IdKey As Long = -1
        Public Credit_Date As New clsCSDate
        Public Credit_Number As String = ""


        ''' <summary>
        ''' Strings and Longs are assigned directly; each clsCSDate is cloned so that editing a date
        ''' on the copy leaves the original untouched.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim objClone As New clsArticleSerialDocumentInfo

            objClone.CustomerIdKey = CustomerIdKey
            objClone.CustomerMatchcode = CustomerMatchcode

            objClone.Order_IdKey = Order_IdKey
            objClone.Order_Date = Order_Date.Clone
            objClone.Order_Number = Order_Number

            objClone.Delivery_IdKey = Delivery_IdKey
            objClone.Delivery_Date = Delivery_Date.Clone
            objClone.Delivery_Number = Delivery_Number

            objClone.Bill_IdKey = Bill_IdKey
            objClone.Bill_Date = Bill_Date.Clone
            objClone.Bill_Number = Bill_Number

            objClone.Credit_IdKey = Credit_IdKey
            objClone.Credit_Date = Credit_Date.Clone
            objClone.Credit_Number = Credit_Number

            Return (objClone)
        End Function
    End Class

    ''' <summary>
    ''' One serial-number record of an article, mirroring a row of C_ArtikelSubSeriennummer;
    ''' getSqlFieldsString lists the columns in the same order as these fields.
    ''' </summary>
    Public Class clsArticleSerial
        Implements ICloneable

        ''' <summary>
        ''' Both ids start at -1.
        ''' </summary>
        Public IdKey As Long = -1
        Public ArticleIdKey As Long = -1

        ''' <summary>
        ''' The prefix, value and full serial number are held as three separate strings; no code
        ''' here derives SerialNumber from the other two.
        ''' </summary>
        Public SerialNumberPrefix As String = ""
        Public SerialNumberValue As String = ""
        Public SerialNumber As String = ""

        ''' <summary>
        ''' The field is named after its own type and is created with the record, so the Clone
        ''' method can clone it without a null check.
        ''' </summary>
        Public clsArticleSerialDocumentInfo As New clsArticleSerialDocumentInfo
        Public NewFree As Boolean = False

        ''' <summary>
        ''' Lock date and lock text sit next to the SeriennummerGesperrt and SeriennummerSperrInfo
        ''' columns in the field list.
        ''' </summary>
        Public clsCSDate_Lock As New clsCSDate
        Public LockInfo As String = ""

        ''' <summary>
        ''' Left as Nothing until assigned; Clone checks for that before cloning it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo


        ''' <summary>
        ''' Deep-copies the document info and lock date through their Clone methods, so the copy can
        ''' be edited independently.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim objClone As New clsArticleSerial

            objClone.IdKey = IdKey
            objClone.ArticleIdKey = ArticleIdKey

            objClone.SerialNumberPrefix = SerialNumberPrefix
            objClone.SerialNumberValue = SerialNumberValue
            objClone.SerialNumber = SerialNumber

            objClone.clsArticleSerialDocumentInfo = clsArticleSerialDocumentInfo.Clone
            objClone.NewFree = NewFree

            objClone.clsCSDate_Lock = clsCSDate_Lock.Clone
            objClone.LockInfo = LockInfo

            objClone.clsSaveInfo = If(clsSaveInfo IsNot Nothing, clsSaveInfo.Clone, Nothing)

            Return (objClone)
        End Function

        ''' <summary>
        ''' Selects the eight serial-number columns under alias prefix, each aliased as
        ''' "[prefix.column]" and followed by ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim strSql As New StringBuilder

            strSql.Append(prefix & ".ArtSubSerie_IdKey AS [" & prefix & ".ArtSubSerie_IdKey], ")
            strSql.Append(prefix & ".ArtSubSerie_ArtIdKey AS [" & prefix & ".ArtSubSerie_ArtIdKey], ")

            strSql.Append(prefix & ".ArtSubSerie_SeriennummerPrefix AS [" & prefix & ".ArtSubSerie_SeriennummerPrefix], ")
            strSql.Append(prefix & ".ArtSubSerie_SeriennummerWert AS [" & prefix & ".ArtSubSerie_SeriennummerWert], ")
            strSql.Append(prefix & ".ArtSubSerie_Seriennummer AS [" & prefix & ".ArtSubSerie_Seriennummer], ")
            ' ErneutFreigegeben is the column listed in the slot that corresponds to the NewFree
            ' field.
            strSql.Append(prefix & ".ArtSubSerie_ErneutFreigegeben AS [" & prefix & ".ArtSubSerie_ErneutFreigegeben], ")

            strSql.Append(prefix & ".ArtSubSerie_SeriennummerGesperrt AS [" & prefix & ".ArtSubSerie_SeriennummerGesperrt], ")
            strSql.Append(prefix & ".ArtSubSerie_SeriennummerSperrInfo AS [" & prefix & ".ArtSubSerie_SeriennummerSperrInfo], ")


            Return (strSql.ToString)
        End Function

        ''' <summary>
        ''' Unlike the production class, joins in no related tables; it only adds the save-info
        ''' columns under the same prefix when getSaveInfo is set.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder

            strSql.Append(getSqlFieldsString(prefix))
            strSql.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return (strSql.ToString)
        End Function

        ''' <summary>
        ''' Produces the join for the serial table itself plus any save-info joins. For example,
        ''' prefix "s" and tmpSourceIdField "x.SomeId" give "LEFT JOIN C_ArtikelSubSeriennummer AS s
        ''' ON x.SomeId = s.ArtSubSerie_IdKey AND s.LoeschDat IS NULL ". tmpSourceIdField is
        ''' inserted as raw SQL text.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String,
                                        tmpSourceIdField As String,
                                        getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder

            strSql.Append("LEFT JOIN C_ArtikelSubSeriennummer AS " & prefix & " ON " &
                                tmpSourceIdField & " = " & prefix & ".ArtSubSerie_IdKey AND " &
                                prefix & ".LoeschDat IS NULL ")

            ' The save-info joins reference prefix.NeuHptUserIdKey and prefix.AeHptUserIdKey, so
            ' they must come after the serial table alias has been introduced.
            strSql.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return (strSql.ToString)
        End Function

        ''' <summary>
        ''' Emits either the two A_Haupt joins (prefix &amp; "Neu" and prefix &amp; "Ae") or an
        ''' empty string; it assumes the alias prefix already exists in the query.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String,
                                        getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder

            strSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return (strSql.ToString)
        End Function


        ''' <summary>
        ''' Same Object-typed pattern as the production class: table name and primary key name are
        ''' fixed strings.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_ArtikelSubSeriennummer"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "ArtSubSerie_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Per-article serial-number settings: whether serials are used, whether they are assigned
    ''' automatically, the prefix and value fields, the document selection and two optional
    ''' production label reports.
    ''' </summary>
    Public Class clsArticleSerialNumberManagement
        Implements ICloneable

        Public SerialNumberActive As Boolean = False
        ''' <summary>
        ''' When SerialNumberActive and SerialNumberAutomatic are both set,
        ''' clsArticleAdditionalInfo.InputOK also requires a non-blank SerialNumber_Value.
        ''' </summary>
        Public SerialNumberAutomatic As Boolean = False
        Public SerialNumberAutomaticByProduction As Boolean = False

        Public SerialNumber_Prefix As String = ""
        Public SerialNumber_Value As String = ""

        Public clsReportDocumentSelection_SerialAddIn As New clsReportDocumentSelection_SerialAddIn

        ''' <summary>
        ''' Each label flag is paired with the clsReport after it; both reports are created up
        ''' front, so they are never Nothing here.
        ''' </summary>
        Public ArticleSerial1Label_Production As Boolean = False
        Public clsReport_ArticleSerial1Label_Production As New clsReport

        Public ArticleSerial2Label_Production As Boolean = False
        Public clsReport_ArticleSerial2Label_Production As New clsReport

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies the flags and strings and clones the document selection and both reports.
        ''' clsSaveInfo is not copied, so the clone always has Nothing there.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim objClone As New clsArticleSerialNumberManagement

            objClone.SerialNumberActive = SerialNumberActive
            objClone.SerialNumberAutomatic = SerialNumberAutomatic
            objClone.SerialNumberAutomaticByProduction = SerialNumberAutomaticByProduction

            objClone.SerialNumber_Prefix = SerialNumber_Prefix
            objClone.SerialNumber_Value = SerialNumber_Value

            objClone.clsReportDocumentSelection_SerialAddIn = clsReportDocumentSelection_SerialAddIn.Clone

            objClone.ArticleSerial1Label_Production = ArticleSerial1Label_Production
            objClone.clsReport_ArticleSerial1Label_Production = clsReport_ArticleSerial1Label_Production.Clone

            objClone.ArticleSerial2Label_Production = ArticleSerial2Label_Production
            objClone.clsReport_ArticleSerial2Label_Production = clsReport_ArticleSerial2Label_Production.Clone

            Return objClone
        End Function
    End Class

    Partial Public Class clsArticleAdditionalInfo
        Implements ICloneable

        ''' <summary>
        ''' Both ids start at -1; Input treats an IdKey above zero as entered data, while
        ''' ArticleIdKey is not part of that test.
        ''' </summary>
        Public IdKey As Long = -1
        Public ArticleIdKey As Long = -1

        Public Category As String = ""
        Public clsCSDate_ArticleSince As New clsCSDate

        Public clsSalesTax As New clsSalesTax
        Public clsQuantityUnit As New clsQuantityUnit

        ''' <summary>
        ''' Each region has a net and a gross addition plus a flag for whether the gross value was
        ''' the one typed in; only the two amounts count toward Input, not the flag.
        ''' </summary>
        Public DeliveryAddition_Inland As Decimal = 0
        Public DeliveryAdditionGross_Inland As Decimal = 0
        Public DeliveryAdditionGrossInput_Inland As Boolean = False

        Public DeliveryAddition_Overseas As Decimal = 0
        Public DeliveryAdditionGross_Overseas As Decimal = 0
        Public DeliveryAdditionGrossInput_Overseas As Boolean = False

        '14.02.08
        Public Delivery_Character As enumDeliveryCharacter = enumDeliveryCharacter.None

        Public AllowedForCashDiscount As Boolean = False
        Public AllowedForReduction As Boolean = False
        Public AllowedForAddition As Boolean = False

        Public Favorite As Boolean = False
        Public QSInwardGoodsMovement As Boolean = False

        Public clsCostCentre As New clsCostCentre
        Public clsCustomsTariffNumber As New clsCustomsTariffNumber


        Public clsFASAccountInland As New clsFASAccount
        Public clsFASAccountOverseas As New clsFASAccount
        Public clsFASAccountEurope As New clsFASAccount

        Public clsMain_Producer As New clsMain
        Public clsState_Producer As New clsState


        Public AutoBookingBySetProduction As Boolean = False

        ''' <summary>
        ''' SetArticleType resolves these four switches into one enumSetArticleType value;
        ''' SetArticle_MovementByCompletion takes no part in that.
        ''' </summary>
        Public SetArticle As Boolean = False
        Public SetArticle_AsOwnArticle As Boolean = False
        Public SetArticle_AsOwnArticlePlus As Boolean = False
        Public SetArticle_OwnArticleAsNormalPosition As Boolean = False

        Public SetArticle_MovementByCompletion As Boolean = False

        ''' <summary>
        ''' Created with the object and never Nothing here, which InputOK relies on because it reads
        ''' its members without a check.
        ''' </summary>
        Public clsArticleSerialNumberManagement As New clsArticleSerialNumberManagement


        Public ArticleLabel_Production As Boolean = False
        Public clsReport_ArticleLabel_Production As New clsReport
        Public ArticleVariante As Boolean = False

        Public LicenceAddition As Decimal = 0
        Public AdditionPercent As Decimal = 0
        'Neu 16.05.2011
        Public CustomsOfficeAddition As Decimal = 0

        Public clsReportDocumentSelection_LabelAddIn As New clsReportDocumentSelection_SerialAddIn
        Public PasswordQuery As Boolean = False

        ''' <summary>
        ''' Left as Nothing until assigned; Clone copies it only when it is present.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo


        ''' <summary>
        ''' Resolves the set-article switches into one enum value, with the AsOwnArticle branch
        ''' taking precedence over AsOwnArticlePlus. Examples: SetArticle False gives None;
        ''' SetArticle and AsOwnArticle with NormalPosition give SetAsNormal, and without it give
        ''' Set; SetArticle with AsOwnArticle False gives SetPlus when AsOwnArticlePlus is set and
        ''' Normal otherwise.
        ''' </summary>
        Public ReadOnly Property SetArticleType As enumSetArticleType
            Get
                Dim functionReturnValue As enumSetArticleType = enumSetArticleType.None

                If SetArticle Then
                    If SetArticle_AsOwnArticle Then
                        If SetArticle_OwnArticleAsNormalPosition Then
                            functionReturnValue = enumSetArticleType.SetAsNormal
                        Else
                            functionReturnValue = enumSetArticleType.Set
                        End If
                    Else
                        If SetArticle_AsOwnArticlePlus Then
                            functionReturnValue = enumSetArticleType.SetPlus
                        Else
                            functionReturnValue = enumSetArticleType.Normal
                        End If
                    End If
                End If

                Return functionReturnValue
            End Get
        End Property
        ''' <summary>
        ''' True as soon as any listed value differs from its default, for example a Category of "x"
        ''' or a nonzero LicenceAddition.
        ''' </summary>
        Public ReadOnly Property Input As Boolean
            Get
                ' Uses Or rather than OrElse, so every operand is evaluated; each nested object
                ' and Category must therefore be non-Nothing even when an earlier term is already
                ' True. The set-article switches, gross-input flags, serial settings, label
                ' settings, ArticleVariante and PasswordQuery do not count as input here.
                Return (IdKey > 0) Or (Category.Trim.Length > 0) Or
                        clsCSDate_ArticleSince.IsDateValue Or
                        (clsSalesTax.IdKey > 0) Or
                        (clsQuantityUnit.IdKey > 0) Or
                        (DeliveryAddition_Inland <> 0) Or
                        (DeliveryAdditionGross_Inland <> 0) Or
                        (DeliveryAddition_Overseas <> 0) Or
                        (DeliveryAdditionGross_Overseas <> 0) Or
                        (Delivery_Character <> enumDeliveryCharacter.None) Or
                        AllowedForCashDiscount Or
                        AllowedForReduction Or
                        AllowedForAddition Or
                        Favorite Or
                        QSInwardGoodsMovement Or
                        AutoBookingBySetProduction Or
                        (clsCostCentre.IdKey > 0) Or
                        (clsCustomsTariffNumber.IdKey > 0) Or
                        (clsFASAccountInland.IdKey > 0) Or
                        (clsFASAccountOverseas.IdKey > 0) Or
                        (clsFASAccountEurope.IdKey > 0) Or
                        (clsMain_Producer.IdKey > 0) Or
                        (clsState_Producer.IdKey > 0) Or
                        (LicenceAddition <> 0) Or
                        (CustomsOfficeAddition <> 0) Or
                        (AdditionPercent <> 0)
            End Get
        End Property

        ''' <summary>
        ''' Requires a valid ArticleSince date; the serial part fails only when serials are active,
        ''' automatic and SerialNumber_Value is blank. For example, Active True, Automatic True and
        ''' Value "  " give False, while Active True and Automatic False give True whatever the
        ''' value.
        ''' </summary>
        Public ReadOnly Property InputOK As Boolean
            Get
                ' The parentheses make the And apply to the whole Or group. Because And and Or do
                ' not short-circuit, SerialNumber_Value.Trim runs even when serials are inactive,
                ' so the value must not be Nothing.
                Return clsCSDate_ArticleSince.IsDateValue _
                        And (Not clsArticleSerialNumberManagement.SerialNumberActive Or
                        (clsArticleSerialNumberManagement.SerialNumberActive And
                            Not clsArticleSerialNumberManagement.SerialNumberAutomatic) Or
                            (clsArticleSerialNumberManagement.SerialNumberActive And
                            clsArticleSerialNumberManagement.SerialNumberAutomatic And
                            clsArticleSerialNumberManagement.SerialNumber_Value.Trim.Length > 0))

            End Get
        End Property

        ''' <summary>
        ''' Copies value fields directly and calls Clone on every nested object, including the
        ''' serial management and report selections, so the copy shares no mutable parts with the
        ''' original.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim objClone As New clsArticleAdditionalInfo

            objClone.IdKey = IdKey
            objClone.ArticleIdKey = ArticleIdKey

            objClone.Category = Category
            objClone.clsCSDate_ArticleSince = clsCSDate_ArticleSince.Clone

            objClone.clsSalesTax = clsSalesTax.Clone
            objClone.clsQuantityUnit = clsQuantityUnit.Clone

            objClone.DeliveryAddition_Inland = DeliveryAddition_Inland
            objClone.DeliveryAdditionGross_Inland = DeliveryAdditionGross_Inland
            objClone.DeliveryAdditionGrossInput_Inland = DeliveryAdditionGrossInput_Inland

            objClone.DeliveryAddition_Overseas = DeliveryAddition_Overseas
            objClone.DeliveryAdditionGross_Overseas = DeliveryAdditionGross_Overseas
            objClone.DeliveryAdditionGrossInput_Overseas = DeliveryAdditionGrossInput_Overseas

            '14.02.08
            objClone.Delivery_Character = Delivery_Character

            objClone.AllowedForCashDiscount = AllowedForCashDiscount
            objClone.AllowedForReduction = AllowedForReduction
            objClone.AllowedForAddition = AllowedForAddition

            objClone.Favorite = Favorite
            objClone.QSInwardGoodsMovement = QSInwardGoodsMovement

            objClone.clsCostCentre = clsCostCentre.Clone
            objClone.clsCustomsTariffNumber = clsCustomsTariffNumber.Clone

            objClone.clsFASAccountInland = clsFASAccountInland.Clone
            objClone.clsFASAccountOverseas = clsFASAccountOverseas.Clone
            objClone.clsFASAccountEurope = clsFASAccountEurope.Clone

            objClone.clsMain_Producer = clsMain_Producer.Clone
            objClone.clsState_Producer = clsState_Producer.Clone

            objClone.AutoBookingBySetProduction = AutoBookingBySetProduction

            objClone.SetArticle = SetArticle
            objClone.SetArticle_AsOwnArticle = SetArticle_AsOwnArticle
            objClone.SetArticle_AsOwnArticlePlus = SetArticle_AsOwnArticlePlus
            objClone.SetArticle_OwnArticleAsNormalPosition = SetArticle_OwnArticleAsNormalPosition
            objClone.SetArticle_MovementByCompletion = SetArticle_MovementByCompletion


            objClone.clsArticleSerialNumberManagement = clsArticleSerialNumberManagement.Clone

            objClone.ArticleLabel_Production = ArticleLabel_Production
            objClone.clsReport_ArticleLabel_Production = clsReport_ArticleLabel_Production.Clone
            objClone.ArticleVariante = ArticleVariante

            objClone.LicenceAddition = LicenceAddition
            objClone.CustomsOfficeAddition = CustomsOfficeAddition
            objClone.AdditionPercent = AdditionPercent

            objClone.clsReportDocumentSelection_LabelAddIn = clsReportDocumentSelection_LabelAddIn.Clone
            objClone.PasswordQuery = PasswordQuery

            ' The only member that may be Nothing, hence the check before cloning.
            objClone.clsSaveInfo = If(clsSaveInfo IsNot Nothing, clsSaveInfo.Clone, Nothing)

            Return objClone
        End Function


    End Class


End Class
