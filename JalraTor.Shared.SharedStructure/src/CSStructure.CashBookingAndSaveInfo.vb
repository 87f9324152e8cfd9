' Holds data classes for cash bookings, cash reductions, per-computer cash totals, save
' information and main records, plus SQL fragment builders that load them. Each loadable class
' pairs a static fields builder with a static join builder that share one table alias prefix. The
' fields builder selects columns as "[prefix.Column]". The join builder adds LEFT JOINs under
' aliases formed by appending a suffix to that prefix, which the field lists of the joined classes
' then read from. A query must therefore call both builders with the same prefix and the same
' getSaveInfo flag, or the SELECT list will name aliases the FROM clause never creates.
Partial Public Class CSStructure


    Partial Public Class clsPositionArticleSerial
        Implements ICloneable


        'Enthaltene Seriennummern


        ''' <summary>
        ''' Get the joinstring for sql
        ''' </summary>
        ''' <param name="getSaveInfo">Soll Save-Info ausgegeben werden?</param>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String


            ' Passes the column prefix & ".BelSubPosSubSerie_ArtSubSerieIdKey" to
            ' clsArticleSerial's complete join builder under the alias "ArtSubSerie", with False
            ' as its last argument. The article serial's joined tables therefore come before the
            ' optional save info joins.
            Dim ret As New System.Text.StringBuilder
            'Article
            ret.Append(CSStructure.clsArticleSerial.getSqlBlockCompleteJoinString("ArtSubSerie", prefix & ".BelSubPosSubSerie_ArtSubSerieIdKey", False))
            ' Adds two LEFT JOINs on A_Haupt, aliased prefix & "Neu" and prefix & "Ae", for the
            ' creating and editing user. With prefix "P" the first reads "LEFT JOIN A_Haupt AS
            ' PNeu ON P.NeuHptUserIdKey = PNeu.Hpt_IdKey AND PNeu.LoeschDat IS NULL". Because
            ' these are LEFT joins, a row whose user is missing or has LoeschDat set is still
            ' returned, with NULL match codes. These alias names are the ones
            ' clsSaveInfo.getSqlFieldsString reads Hpt_MatchCode from.
            If getSaveInfo Then
                ret.Append("LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                           "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ")
            End If


            Return ret.ToString
        End Function

        ''' <summary>
        ''' Table and key column name used to address this row type in the database. They are
        ''' constant, although they are instance properties.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "E_BelegSubPositionSubSeriennummer"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelSubPosSubSerie_IdKey"
            End Get
        End Property

    End Class


    ''' <summary>
    ''' One cash booking between a cash account and a counter account. Its columns come from
    ''' getSqlFieldsString, and its two accounts come from the FiBuKasse and FiBuGegen joins built
    ''' below.
    ''' </summary>
    Public Class clsCashBooking
        Implements ICloneable


        ''' <summary>
        ''' Speichert die Instanz aufrufende Klasse
        ''' </summary>
        Public Source As String = ""

        ''' <summary>
        ''' -1, not 0, is the value before a database key has been assigned.
        ''' </summary>
        Public IdKey As Long = -1
        Public Computer_IdKey As Long = -1
        Public Computer_Name As String = ""
        ''' <summary>
        ''' Loaded through the joins with suffixes "FiBuKasse" and "FiBuGegen" respectively. Both
        ''' start as empty instances, so Clone can call Clone on them without a null check.
        ''' </summary>
        Public clsFASAccount_Cash As New clsFASAccount
        Public clsFASAccount_ToAccount As New clsFASAccount
        Public [Date] As New clsCSDate
        Public Sum As Decimal = 0
        Public CashSum As Decimal = 0
        Public Text As String = ""
        Public Notice As String = ""
        Public AutoBookingCash As Boolean = True

        Public FlowOfMoney As String = ""

        Public FlowOfMoney_Cash As Decimal = 0
        Public FlowOfMoney_Bonus As Decimal = 0
        Public FlowOfMoney_BonusExtern As Decimal = 0
        Public FlowOfMoney_CreditCard As Decimal = 0
        Public FlowOfMoney_CashCard As Decimal = 0

        Public BonusValue As Decimal = 0
        Public BonusValue_ToCash As Decimal = 0

        Public clsSaveInfo As CSStructure.clsSaveInfo

        ''' <summary>
        ''' Copies every field into a new instance. Both accounts are duplicated through their own
        ''' Clone, while Date is assigned directly from this instance.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim newObject As New clsCashBooking

            newObject.Source = Me.Source

            newObject.IdKey = Me.IdKey
            newObject.Computer_IdKey = Me.Computer_IdKey
            newObject.Computer_Name = Me.Computer_Name


            newObject.clsFASAccount_Cash = Me.clsFASAccount_Cash.Clone
            newObject.clsFASAccount_ToAccount = Me.clsFASAccount_ToAccount.Clone

            newObject.Date = Me.Date
            newObject.Sum = Me.Sum
            newObject.CashSum = Me.CashSum
            newObject.Text = Me.Text
            newObject.Notice = Me.Notice
            newObject.AutoBookingCash = Me.AutoBookingCash

            newObject.FlowOfMoney = Me.FlowOfMoney
            newObject.FlowOfMoney_Cash = Me.FlowOfMoney_Cash
            newObject.FlowOfMoney_Bonus = Me.FlowOfMoney_Bonus
            newObject.FlowOfMoney_BonusExtern = Me.FlowOfMoney_BonusExtern
            newObject.FlowOfMoney_CreditCard = Me.FlowOfMoney_CreditCard
            newObject.FlowOfMoney_CashCard = Me.FlowOfMoney_CashCard
            newObject.BonusValue = Me.BonusValue
            newObject.BonusValue_ToCash = Me.BonusValue_ToCash

            ' clsSaveInfo has no initializer and may be Nothing. The check keeps Nothing as
            ' Nothing rather than calling Clone on it.
            newObject.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone(), Nothing)

            Return newObject

        End Function

        ''' <summary>
        ''' Emits nine columns of the booking table, each aliased with its qualified name. With
        ''' prefix "KB" the first entry is "KB.KasBuch_IdKey AS [KB.KasBuch_IdKey], ". Every entry
        ''' ends in ", ", including the last, so the caller must append further columns or remove
        ''' the trailing comma before using it in a SELECT.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String

            Dim ret As New System.Text.StringBuilder

            ret.Append(prefix & ".KasBuch_IdKey AS [" & prefix & ".KasBuch_IdKey], ")
            ret.Append(prefix & ".KasBuch_ComIdKey AS [" & prefix & ".KasBuch_ComIdKey], ")
            ret.Append(prefix & ".KasBuch_Kasse_FibuKtIdKey AS [" & prefix & ".KasBuch_Kasse_FibuKtIdKey], ")
            ret.Append(prefix & ".KasBuch_Gegen_FibuKtIdKey AS [" & prefix & ".KasBuch_Gegen_FibuKtIdKey], ")
            ret.Append(prefix & ".KasBuch_BuchDat AS [" & prefix & ".KasBuch_BuchDat], ")
            ret.Append(prefix & ".KasBuch_BuchBetrag AS [" & prefix & ".KasBuch_BuchBetrag], ")
            ret.Append(prefix & ".KasBuch_Text AS [" & prefix & ".KasBuch_Text], ")
            ret.Append(prefix & ".KasBuch_Notiz AS [" & prefix & ".KasBuch_Notiz], ")
            ret.Append(prefix & ".KasBuch_Kasse AS [" & prefix & ".KasBuch_Kasse], ")

            Return ret.ToString

        End Function

        ''' <summary>
        ''' Concatenates the booking's own columns with the columns of both accounts, read under
        ''' prefix &amp; "FiBuKasse" and prefix &amp; "FiBuGegen". These must be exactly the aliases
        ''' created by getSqlBlockJoinString for the same prefix. The result still ends with ", ".
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String

            Dim ret As New System.Text.StringBuilder

            ret.Append(CSStructure.clsCashBooking.getSqlFieldsString(prefix))
            ret.Append(CSStructure.clsFASAccount.getSqlFieldsString(prefix & "FiBuKasse"))
            ret.Append(CSStructure.clsFASAccount.getSqlFieldsString(prefix & "FiBuGegen"))
            ' The save info columns read prefix & "Neu" and prefix & "Ae". Pass the same
            ' getSaveInfo value to getSqlBlockJoinString, or those aliases will be undefined.
            ret.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return ret.ToString

        End Function

        ''' <summary>
        ''' Joins A_FibuKonten twice: once on the cash account key and once on the counter account
        ''' key. Each join keeps only account rows whose LoeschDat is NULL. Since they are LEFT
        ''' joins, a booking with a missing or deleted account still returns, with NULL account
        ''' columns.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim ret As New System.Text.StringBuilder

            ret.Append("LEFT JOIN A_FibuKonten AS " & prefix & "FiBuKasse ON " &
                       prefix & ".KasBuch_Kasse_FibuKtIdKey = " & prefix & "FiBuKasse.FiBuKt_IdKey AND " & prefix & "FiBuKasse.LoeschDat IS NULL ")
            ret.Append("LEFT JOIN A_FibuKonten AS " & prefix & "FiBuGegen ON " &
                       prefix & ".KasBuch_Gegen_FibuKtIdKey = " & prefix & "FiBuGegen.FiBuKt_IdKey AND " & prefix & "FiBuGegen.LoeschDat IS NULL ")

            ' Same creator and editor joins on A_Haupt as in the other join builders. They are
            ' appended after the account joins.
            If getSaveInfo Then
                ret.Append("LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                           "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ")
            End If
            Return ret.ToString
        End Function

        ''' <summary>
        ''' Table and key column for bookings; these match the KasBuch_ columns selected above.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "B_KasseBuchung"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "KasBuch_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A cash reduction record with date, amount and texts. Its Clone follows the booking pattern,
    ''' but there are no accounts to duplicate.
    ''' </summary>
    Public Class clsCashBookingReduction
        Implements ICloneable


        Public IdKey As Long = -1
        Public Computer_IdKey As Long = -1
        Public [Date] As New clsCSDate
        Public Sum As Decimal = 0
        Public Text As String = ""
        Public Notice As String = ""

        Public clsSaveInfo As CSStructure.clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone

            Dim newObject As New clsCashBookingReduction
            newObject.IdKey = Me.IdKey
            newObject.Computer_IdKey = Me.Computer_IdKey
            newObject.Date = Me.Date
            newObject.Sum = Me.Sum
            newObject.Text = Me.Text
            newObject.Notice = Me.Notice

            newObject.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone(), Nothing)


            Return newObject

        End Function

        ''' <summary>
        ''' Emits six KasAb_ columns in the same "prefix.Column AS [prefix.Column], " form, trailing
        ''' comma included.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String

            Dim ret As New System.Text.StringBuilder
            ret.Append(prefix & ".KasAb_IdKey AS [" & prefix & ".KasAb_IdKey], ")
            ret.Append(prefix & ".KasAb_ComIdKey AS [" & prefix & ".KasAb_ComIdKey], ")
            ret.Append(prefix & ".KasAb_DatEnd AS [" & prefix & ".KasAb_DatEnd], ")
            ret.Append(prefix & ".KasAb_BetragEnd AS [" & prefix & ".KasAb_BetragEnd], ")
            ret.Append(prefix & ".KasAb_Text AS [" & prefix & ".KasAb_Text], ")
            ret.Append(prefix & ".KasAb_Notiz AS [" & prefix & ".KasAb_Notiz], ")


            Return ret.ToString

        End Function

        ''' <summary>
        ''' Has no joined tables of its own, so the only optional addition is the save info column
        ''' set.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String

            Dim ret As New System.Text.StringBuilder
            ret.Append(CSStructure.clsCashBookingReduction.getSqlFieldsString(prefix))
            ret.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return ret.ToString

        End Function

        ''' <summary>
        ''' Returns an empty string when getSaveInfo is False, because the reduction needs no other
        ''' join.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim ret As New System.Text.StringBuilder

            If getSaveInfo Then
                ret.Append("LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                           "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ")
            End If
            Return ret.ToString
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "B_KasseAbschlag"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "KasAb_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Totals of cash movements for one computer. The counts are typed Decimal like the sums.
    ''' </summary>
    Public Class clsComputerCashBooking

        Public OpeningBalance_Sum As Decimal = 0
        Public Deposit_Count As Decimal = 0
        Public Deposit_Sum As Decimal = 0
        Public TransferFromReserves_Count As Decimal = 0
        Public TransferFromReserves_Sum As Decimal = 0
        Public Document_Count As Decimal = 0
        Public Document_Sum As Decimal = 0
        Public Bonus_Count As Decimal = 0
        Public Bonus_Sum As Decimal = 0
        Public Cash_Count As Decimal = 0
        Public Cash_Sum As Decimal = 0
        Public ExternCash_Count As Decimal = 0
        Public ExternCash_Sum As Decimal = 0


        ''' <summary>
        ''' Adds only the opening balance, cash, deposits and transfers from reserves. Document,
        ''' bonus and external cash sums are left out. For example, 100 opening + 250 cash + 50
        ''' deposit + 20 transfer gives 420.
        ''' </summary>
        ReadOnly Property ActuelCash_Sum As Decimal
            Get
                Return OpeningBalance_Sum + Cash_Sum + Deposit_Sum + TransferFromReserves_Sum
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Implements iDatabaseItem with settable auto-properties, so table, key column and key can be
    ''' chosen per instance instead of being fixed by a class.
    ''' </summary>
    Public Class clsDatabaseItem_Placeholder
        Implements iDatabaseItem

        Public Property IdKey As Long Implements iDatabaseItem.IdKey
        Public Property dbTableName As String Implements iDatabaseItem.dbTableName
        Public Property dbPrimaryFieldName As String Implements iDatabaseItem.dbPrimaryFieldName

    End Class

    ''' <summary>
    ''' Same as the placeholder above, but also carries save information through
    ''' iDatabaseItemWithSaveInfo.
    ''' </summary>
    Public Class clsDatabaseItemWithSaveInfo_Placeholder
        Implements iDatabaseItemWithSaveInfo

        Public Property IdKey As Long Implements iDatabaseItem.IdKey
        Public Property dbTableName As String Implements iDatabaseItem.dbTableName
        Public Property dbPrimaryFieldName As String Implements iDatabaseItem.dbPrimaryFieldName
        Public Property clsSaveInfo As clsSaveInfo Implements iDatabaseItemWithSaveInfo.clsSaveInfo

    End Class


    ''' <summary>
    ''' Save information with typed nullable dates and keys, where clsSaveInfo keeps the dates as
    ''' strings. Clone copies all six properties.
    ''' </summary>
    <Serializable>
    Public Class clsSaveInfoDat
        Implements ICloneable

        Public Property NewDate As Date? = Nothing
        Public Property NewUserIdKey As Long? = Nothing
        Public Property NewUserMatchcode As String = Nothing
        Public Property EditDate As Date? = Nothing
        Public Property EditUserIdKey As Long? = Nothing
        Public Property EditUserMatchcode As String = Nothing

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsSaveInfoDat With {.EditDate = Me.EditDate, .EditUserIdKey = Me.EditUserIdKey, .EditUserMatchcode = Me.EditUserMatchcode, .NewDate = Me.NewDate, .NewUserIdKey = Me.NewUserIdKey, .NewUserMatchcode = Me.NewUserMatchcode}
        End Function

        ''' <summary>
        ''' Selects four save columns from the row itself and the two user match codes from the
        ''' prefix &amp; "Neu" and prefix &amp; "Ae" aliases. The result requires the matching joins
        ''' and ends with ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim item As New System.Text.StringBuilder

            item.Append(prefix & ".NeuDat AS [" & prefix & ".NeuDat], ")
            item.Append(prefix & ".NeuHptUserIdKey AS [" & prefix & ".NeuHptUserIdKey], ")
            item.Append(prefix & ".AeDat AS [" & prefix & ".AeDat], ")
            item.Append(prefix & ".AeHptUserIdKey AS [" & prefix & ".AeHptUserIdKey], ")

            item.Append(prefix & "Neu.Hpt_MatchCode AS [" & prefix & ".Neu.Hpt_MatchCode], ")
            item.Append(prefix & "Ae.Hpt_MatchCode AS [" & prefix & ".Ae.Hpt_MatchCode], ")

            Return item.ToString
        End Function


        ''' <summary>
        ''' Builds the two A_Haupt joins through AppendFormat, with {0} replaced by the prefix, and
        ''' puts each on its own line. With prefix "X" the first is " LEFT JOIN A_Haupt AS XNeu ON
        ''' XNeu.Hpt_IdKey = X.NeuHptUserIdKey". Unlike the joins in the booking classes, these
        ''' carry no LoeschDat condition.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String) As String
            Dim item As New System.Text.StringBuilder
            item.AppendFormat(" LEFT JOIN A_Haupt AS {0}Neu ON {0}Neu.Hpt_IdKey = {0}.NeuHptUserIdKey", prefix)
            item.AppendLine()
            item.AppendFormat(" LEFT JOIN A_Haupt AS {0}Ae ON {0}Ae.Hpt_IdKey = {0}.AeHptUserIdKey", prefix)
            item.AppendLine()

            Return item.ToString
        End Function

    End Class

    ''' <summary>
    ''' Creation and edit data attached to loaded records. Dates are held as strings and user keys
    ''' as nullable Long, so an unknown user stays Nothing rather than a number.
    ''' </summary>
    <Serializable>
    Public Class clsSaveInfo
        Implements ICloneable

        Public NewDate As String = ""
        Public NewUserMatchcode As String = ""
        Public NewUserIdKey As Long? = Nothing
        Public EditDate As String = ""
        Public EditUserMatchcode As String = ""
        Public EditUserIdKey As Long? = Nothing

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return New clsSaveInfo With {.EditDate = Me.EditDate, .EditUserMatchcode = Me.EditUserMatchcode, .EditUserIdKey = Me.EditUserIdKey, .NewDate = Me.NewDate, .NewUserMatchcode = Me.NewUserMatchcode, .NewUserIdKey = Me.NewUserIdKey}
        End Function

        ''' <summary>
        ''' Writes the six save info columns into the caller's builder, so a larger SELECT can be
        ''' assembled in one StringBuilder. getSqlFieldsString wraps this call for callers that want
        ''' a string.
        ''' </summary>
        Public Shared Sub AppendSqlFieldsString(ByVal ret As Text.StringBuilder, prefix As String)

            ret.Append(prefix & ".NeuDat AS [" & prefix & ".NeuDat], ")
            ret.Append(prefix & ".NeuHptUserIdKey AS [" & prefix & ".NeuHptUserIdKey], ")
            ret.Append(prefix & ".AeDat AS [" & prefix & ".AeDat], ")
            ret.Append(prefix & ".AeHptUserIdKey AS [" & prefix & ".AeHptUserIdKey], ")

            ret.Append(prefix & "Neu.Hpt_MatchCode AS [" & prefix & ".Neu.Hpt_MatchCode], ")
            ret.Append(prefix & "Ae.Hpt_MatchCode AS [" & prefix & ".Ae.Hpt_MatchCode], ")

        End Sub

        Public Shared Function getSqlFieldsString(prefix As String) As String

            Dim ret As New System.Text.StringBuilder

            AppendSqlFieldsString(ret, prefix)

            Return ret.ToString

        End Function

        ''' <summary>
        ''' Appends the creator and editor joins to an existing builder, each followed by a line
        ''' break. getSqlBlockJoinString below wraps it. As in clsSaveInfoDat, these joins have no
        ''' LoeschDat filter, unlike the getSaveInfo joins in the booking classes.
        ''' </summary>
        Public Shared Sub AppendSqlBlockJoinString(ByVal ret As System.Text.StringBuilder, prefix As String)

            ret.AppendFormat(" LEFT JOIN A_Haupt AS {0}Neu ON {0}Neu.Hpt_IdKey = {0}.NeuHptUserIdKey", prefix)
            ret.AppendLine()
            ret.AppendFormat(" LEFT JOIN A_Haupt AS {0}Ae ON {0}Ae.Hpt_IdKey = {0}.AeHptUserIdKey", prefix)
            ret.AppendLine()

        End Sub

        Public Shared Function getSqlBlockJoinString(prefix As String) As String

            Dim ret As New System.Text.StringBuilder

            AppendSqlBlockJoinString(ret, prefix)


            Return ret.ToString

        End Function

    End Class

    ''' <summary>
    ''' Plain holder for one table's name, row count and space figures.
    ''' </summary>
    Public Class clsTableInfo

        Public TableName As String = ""
        Public rows As Long = 0
        Public Reserved As Long = 0
        Public DataSpaceUsed As Long = 0
        Public IndexSpaceUsed As Long = 0
        Public Unused As Long = 0

    End Class


    ''' <summary>
    ''' Identifier to a Main (Normaly a customer or a user)
    ''' </summary>
    Public Class clsMainInfo
        Implements iMainInfo

        ''' <summary>
        ''' Settable property pair satisfying iMainInfo, used where only a key and match code are
        ''' needed.
        ''' </summary>
        Public Property IdKey As Long Implements iMainInfo.IdKey
        Public Property MatchCode As String Implements iMainInfo.MatchCode

        Public Sub New()

        End Sub

        ''' <summary>
        ''' Assigns the auto-property backing fields _IdKey and _MatchCode, which Visual Basic
        ''' generates for the two properties above.
        ''' </summary>
        Public Sub New(IdKey As Long, MatchCode As String)
            _IdKey = IdKey
            _MatchCode = MatchCode
        End Sub
    End Class


    ''' <summary>
    ''' Hauptdaten a main (Customer, distributer, agent, association, user, producer)
    ''' </summary>
    <Serializable>
    Partial Public Class clsMain
        Implements ICloneable
        Implements KanBan.iKanbanMainInfo
        Implements iMainInfo


        ''' <summary>
        ''' A single property serves as the IdKey of both iMainInfo and KanBan.iKanbanMainInfo, so
        ''' both interfaces always see the same value.
        ''' </summary>
        Public Property IdKey As Long = -1 Implements iMainInfo.IdKey, KanBan.iKanbanMainInfo.IdKey
        Public Property MatchCode As String = "" Implements iMainInfo.MatchCode, KanBan.iKanbanMainInfo.MatchCode
        Public IdentifierCustomer As Boolean = False
        Public IdentifierDistributor As Boolean = False
        Public IdentifierAgent As Boolean = False
        Public IdentifierAssociation As Boolean = False
        Public IdentifierUser As Boolean = False
        Public IdentifierProducer As Boolean = False
        Public IdentifierObject As Boolean = False
        Public Marking As Boolean = False
        Public IdKeyExtern As String = ""


        Public tmpActive As Boolean = False
        Public tmpSoftwareuser As Boolean = False

        Public clsSaveInfo As CSStructure.clsSaveInfo

        ''' <summary>
        ''' Checks the flags in a fixed order and returns the first one that is set. A record
        ''' flagged as both user and customer therefore yields Customer. IdentifierObject is not
        ''' checked, so a record with only that flag yields None.
        ''' </summary>
        ReadOnly Property DefaultIdentifier_MainDisplayKey As enumMainDisplayKey
            Get

                If IdentifierCustomer Then Return CSStructure.enumMainDisplayKey.Customer
                If IdentifierDistributor Then Return CSStructure.enumMainDisplayKey.Distributor
                If IdentifierAgent Then Return CSStructure.enumMainDisplayKey.Agent
                If IdentifierAssociation Then Return CSStructure.enumMainDisplayKey.Association
                If IdentifierUser Then Return CSStructure.enumMainDisplayKey.User
                If IdentifierProducer Then Return CSStructure.enumMainDisplayKey.Producer

                Return CSStructure.enumMainDisplayKey.None

            End Get
        End Property


        ''' <summary>
        ''' Copies every field, including the tmp flags. clsSaveInfo is duplicated through its Clone
        ''' when present and stays Nothing otherwise.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim ret As New clsMain
            ret.IdKey = Me.IdKey
            ret.MatchCode = Me.MatchCode
            ret.IdentifierCustomer = Me.IdentifierCustomer
            ret.IdentifierDistributor = Me.IdentifierDistributor
            ret.IdentifierAgent = Me.IdentifierAgent
            ret.IdentifierAssociation = Me.IdentifierAssociation
            ret.IdentifierUser = Me.IdentifierUser
            ret.IdentifierProducer = Me.IdentifierProducer
            ret.IdentifierObject = Me.IdentifierObject
            ret.Marking = Me.Marking
            ret.IdKeyExtern = Me.IdKeyExtern

            ret.tmpActive = Me.tmpActive
            ret.tmpSoftwareuser = Me.tmpSoftwareuser

            ret.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone(), Nothing)

            Return ret

        End Function

        ''' <summary>
        ''' String conversion of a main record gives its match code.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return MatchCode
        End Function

        ''' <summary>
        ''' Emits eleven columns from a main record table: key, eight Hpt_Kng flags, match code,
        ''' marking and external key. Each is aliased as "[prefix.Column]" and ends with ", ", so
        ''' the caller appends more columns or trims the final comma.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String

            Dim ret As New System.Text.StringBuilder


            ret.Append(prefix & ".Hpt_IdKey AS [" & prefix & ".Hpt_IdKey], ")
            ret.Append(prefix & ".Hpt_KngKd AS [" & prefix & ".Hpt_KngKd], ")
            ret.Append(prefix & ".Hpt_KngLf AS [" & prefix & ".Hpt_KngLf], ")
            ret.Append(prefix & ".Hpt_KngVt AS [" & prefix & ".Hpt_KngVt], ")
            ret.Append(prefix & ".Hpt_KngVb AS [" & prefix & ".Hpt_KngVb], ")
            ret.Append(prefix & ".Hpt_KngUser AS [" & prefix & ".Hpt_KngUser], ")
            ret.Append(prefix & ".Hpt_KngHst AS [" & prefix & ".Hpt_KngHst], ")
            ret.Append(prefix & ".Hpt_KngObj AS [" & prefix & ".Hpt_KngObj], ")

            ret.Append(prefix & ".Hpt_MatchCode AS [" & prefix & ".Hpt_MatchCode], ")
            ret.Append(prefix & ".Hpt_Markierung AS [" & prefix & ".Hpt_Markierung], ")

            ret.Append(prefix & ".Hpt_IdKey_Extern AS [" & prefix & ".Hpt_IdKey_Extern], ")

            Return ret.ToString

        End Function

    End Class


End Class
