' Holds the records that attach one main record to another (distributor, agent, association,
' sub-agent, object), along with producer numbers, internet texts, images, address pictures and
' signatures. Each class can deep-copy itself through ICloneable, and most report their table and
' primary-key column names. A few classes also build SQL text from an alias prefix: one function
' lists the select columns, each labelled "[prefix.Column]", and another adds the matching LEFT
' JOINs. A caller has to use the same prefix and the same getSaveInfo flag in both calls so that
' the join aliases match the column prefixes. The functions only build strings and share no state,
' and Option Strict Off lets the untyped properties below return Object.
Option Strict Off
Option Explicit On
Imports Newtonsoft.Json
Imports System.Text

Partial Public Class CSStructure

    Partial Public Class clsMainAgreementAllowance
        Implements ICloneable

        '********************************************************************
        '*** Zur bequemeren Verwaltungsmöglichkeit einens Joins,
        '*** Felder und ein Join müssen immer kombatibel angepasst sein
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            ' When getSaveInfo is True, adds two soft-delete-filtered joins to A_Haupt, aliased
            ' prefix+"Neu" and prefix+"Ae", matched on the NeuHptUserIdKey and AeHptUserIdKey
            ' columns of the prefix alias. For prefix "Z" the first one reads "LEFT JOIN A_Haupt
            ' AS ZNeu ON Z.NeuHptUserIdKey = ZNeu.Hpt_IdKey AND ZNeu.LoeschDat IS NULL". When
            ' getSaveInfo is False the result is an empty string. The prefix alias itself must
            ' already be in the caller's FROM clause.
            Dim tmpStringBuilder As New System.Text.StringBuilder : With tmpStringBuilder
            'Für Anschrift:
            .Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            Return .ToString
        End With : End Function

    End Class

    ''' <summary>
    ''' Pairs a main agreement key with a software record, and supplies the SQL column list and
    ''' joins for the HptSubVtrSoftI columns plus their country, federal state and language lookups.
    ''' </summary>
    Public Class clsMainAgreementSoftwareInfo
        Implements ICloneable

        ''' <summary>
        ''' A value of -1 marks an entry that has not been saved yet, so the save code has to create
        ''' it rather than update it.
        ''' </summary>
        Public MainAgreementIdKey As Long 'Wenn -1 --> Neueintrag
        ''' <summary>
        ''' Starts as a new empty instance, and Clone relies on it not being Nothing.
        ''' </summary>
        Public clsSoftware As New clsSoftware

        ''' <summary>
        ''' Makes a deep copy. The key is copied by value and the software record through its own
        ''' Clone, so later edits to the copy leave the original alone.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainAgreementSoftwareInfo
            With Me
                tmpClone.MainAgreementIdKey = .MainAgreementIdKey
                tmpClone.clsSoftware = CType(.clsSoftware.Clone, clsSoftware)
            End With
            Return tmpClone
        End Function
        ''' <summary>
        ''' Lists every HptSubVtrSoftI column under the alias prefix and labels each one
        ''' "[prefix.Column]", so a reader can look values up by their qualified name even when
        ''' several tables share column names. For prefix "S" the first entry is
        ''' "S.HptSubVtrSoftI_IdKey AS [S.HptSubVtrSoftI_IdKey], ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder : With tmpStringBuilder
            '01.02.2018: Neu: Akutven Truoble Sort to String-Nubmer!!! (Vorher Bug)
            .Append(prefix & ".HptSubVtrSoftI_IdKey AS [" & prefix & ".HptSubVtrSoftI_IdKey], ")
            ' Each entry ends with ", ", so the entries can be joined in any order, but the
            ' finished string always ends in a trailing separator.
            .Append(prefix & ".HptSubVtrSoftI_HptSubVtrIdKey AS [" & prefix & ".HptSubVtrSoftI_HptSubVtrIdKey], ")
            .Append(prefix & ".HptSubVtrSoftI_Produkt AS [" & prefix & ".HptSubVtrSoftI_Produkt], ")
            .Append(prefix & ".HptSubVtrSoftI_Passwort AS [" & prefix & ".HptSubVtrSoftI_Passwort], ")
            .Append(prefix & ".HptSubVtrSoftI_Bezeichnung1 AS [" & prefix & ".HptSubVtrSoftI_Bezeichnung1], ")
            .Append(prefix & ".HptSubVtrSoftI_Bezeichnung2 AS [" & prefix & ".HptSubVtrSoftI_Bezeichnung2], ")
            .Append(prefix & ".HptSubVtrSoftI_Bezeichnung3 AS [" & prefix & ".HptSubVtrSoftI_Bezeichnung3], ")
            .Append(prefix & ".HptSubVtrSoftI_Ort AS [" & prefix & ".HptSubVtrSoftI_Ort], ")
            .Append(prefix & ".HptSubVtrSoftI_Alort AS [" & prefix & ".HptSubVtrSoftI_Alort], ")
            .Append(prefix & ".HptSubVtrSoftI_Strasse AS [" & prefix & ".HptSubVtrSoftI_Strasse], ")
            .Append(prefix & ".HptSubVtrSoftI_HausNr AS [" & prefix & ".HptSubVtrSoftI_HausNr], ")
            .Append(prefix & ".HptSubVtrSoftI_HausNrZusatz AS [" & prefix & ".HptSubVtrSoftI_HausNrZusatz], ")
            .Append(prefix & ".HptSubVtrSoftI_LndIdKey AS [" & prefix & ".HptSubVtrSoftI_LndIdKey], ")
            .Append(prefix & ".HptSubVtrSoftI_SprachIdKey AS [" & prefix & ".HptSubVtrSoftI_SprachIdKey], ")
            .Append(prefix & ".HptSubVtrSoftI_PLZ AS [" & prefix & ".HptSubVtrSoftI_PLZ], ")
            .Append(prefix & ".HptSubVtrSoftI_OrtsTeil AS [" & prefix & ".HptSubVtrSoftI_OrtsTeil], ")
            .Append(prefix & ".HptSubVtrSoftI_BlIdKey AS [" & prefix & ".HptSubVtrSoftI_BlIdKey], ")
            .Append(prefix & ".HptSubVtrSoftI_Version AS [" & prefix & ".HptSubVtrSoftI_Version], ")
            .Append(prefix & ".HptSubVtrSoftI_Benutzer AS [" & prefix & ".HptSubVtrSoftI_Benutzer], ")
            .Append(prefix & ".HptSubVtrSoftI_Externe AS [" & prefix & ".HptSubVtrSoftI_Externe], ")
            .Append(prefix & ".HptSubVtrSoftI_Mobile AS [" & prefix & ".HptSubVtrSoftI_Mobile], ")
            .Append(prefix & ".HptSubVtrSoftI_Kasse AS [" & prefix & ".HptSubVtrSoftI_Kasse], ")
            .Append(prefix & ".HptSubVtrSoftI_Telefonie AS [" & prefix & ".HptSubVtrSoftI_Telefonie], ")
            .Append(prefix & ".HptSubVtrSoftI_CTI AS [" & prefix & ".HptSubVtrSoftI_CTI], ")
            .Append(prefix & ".HptSubVtrSoftI_Shop1 AS [" & prefix & ".HptSubVtrSoftI_Shop1], ")
            .Append(prefix & ".HptSubVtrSoftI_Shop2 AS [" & prefix & ".HptSubVtrSoftI_Shop2], ")
            .Append(prefix & ".HptSubVtrSoftI_Shop3 AS [" & prefix & ".HptSubVtrSoftI_Shop3], ")
            .Append(prefix & ".HptSubVtrSoftI_Shop4 AS [" & prefix & ".HptSubVtrSoftI_Shop4], ")
            .Append(prefix & ".HptSubVtrSoftI_Shop5 AS [" & prefix & ".HptSubVtrSoftI_Shop5], ")
            .Append(prefix & ".HptSubVtrSoftI_MultiStock AS [" & prefix & ".HptSubVtrSoftI_MultiStock], ")
            .Append(prefix & ".HptSubVtrSoftI_EDI AS [" & prefix & ".HptSubVtrSoftI_EDI], ")
            .Append(prefix & ".HptSubVtrSoftI_XRg AS [" & prefix & ".HptSubVtrSoftI_XRg], ")
            .Append(prefix & ".HptSubVtrSoftI_Ebay AS [" & prefix & ".HptSubVtrSoftI_Ebay], ")
            .Append(prefix & ".HptSubVtrSoftI_Newsletter AS [" & prefix & ".HptSubVtrSoftI_Newsletter], ")
            .Append(prefix & ".HptSubVtrSoftI_SerialNumber AS [" & prefix & ".HptSubVtrSoftI_SerialNumber], ")
            .Append(prefix & ".HptSubVtrSoftI_Sprachkit_DE AS [" & prefix & ".HptSubVtrSoftI_Sprachkit_DE], ")
            .Append(prefix & ".HptSubVtrSoftI_KdPortal_URL AS [" & prefix & ".HptSubVtrSoftI_KdPortal_URL], ")
            .Append(prefix & ".HptSubVtrSoftI_KdPortal_Server AS [" & prefix & ".HptSubVtrSoftI_KdPortal_Server], ")
            .Append(prefix & ".HptSubVtrSoftI_KdPortal_Port AS [" & prefix & ".HptSubVtrSoftI_KdPortal_Port], ")
            .Append(prefix & ".HptSubVtrSoftI_KdPortal_Vtr AS [" & prefix & ".HptSubVtrSoftI_KdPortal_Vtr], ")
            .Append(prefix & ".HptSubVtrSoftI_KdPortal_Bel AS [" & prefix & ".HptSubVtrSoftI_KdPortal_Bel], ")
            .Append(prefix & ".HptSubVtrSoftI_KdPortal_Ticket AS [" & prefix & ".HptSubVtrSoftI_KdPortal_Ticket], ")
            .Append(prefix & ".HptSubVtrSoftI_Lizensiert AS [" & prefix & ".HptSubVtrSoftI_Lizensiert], ")
            .Append(prefix & ".HptSubVtrSoftI_Kalender AS [" & prefix & ".HptSubVtrSoftI_Kalender], ")
            .Append(prefix & ".HptSubVtrSoftI_Zeiterfassung AS [" & prefix & ".HptSubVtrSoftI_Zeiterfassung], ")
            .Append(prefix & ".HptSubVtrSoftI_Vertreter3 AS [" & prefix & ".HptSubVtrSoftI_Vertreter3], ")
            .Append(prefix & ".HptSubVtrSoftI_Datanorm AS [" & prefix & ".HptSubVtrSoftI_Datanorm], ")
            .Append(prefix & ".HptSubVtrSoftI_StatistikKarte AS [" & prefix & ".HptSubVtrSoftI_StatistikKarte], ")
            .Append(prefix & ".HptSubVtrSoftI_LagerbewegungNurLieferant AS [" & prefix & ".HptSubVtrSoftI_LagerbewegungNurLieferant], ")
            .Append(prefix & ".HptSubVtrSoftI_Sammelrechnung AS [" & prefix & ".HptSubVtrSoftI_Sammelrechnung], ")
            .Append(prefix & ".HptSubVtrSoftI_KanBan AS [" & prefix & ".HptSubVtrSoftI_KanBan], ")
            ' The result ends in ", ", so the caller has to append more fields or strip the
            ' separator before FROM.
            Return .ToString
        End With
        End Function
        ''' <summary>
        ''' Combines the software columns with the columns of the three lookup tables. Their aliases
        ''' are prefix+"Lnd", prefix+"Bl" and prefix+"Sprach", the same aliases
        ''' getSqlBlockJoinString creates, so both functions must be called with the same prefix.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder : With tmpStringBuilder
            .Append(getSqlFieldsString(prefix))
            'Zusätzlich
            .Append(clsState.getSqlFieldsString(prefix & "Lnd"))
            ' The alias suffixes here must stay identical to the ones in getSqlBlockJoinString, or
            ' the query will reference an alias that does not exist.
            .Append(clsFederalState.getSqlFieldsString(prefix & "Bl"))
            .Append(clsLanguage.getSqlFieldsString(prefix & "Sprach"))
            ' The audit columns are requested under the base prefix. Pass the same getSaveInfo
            ' here as to getSqlBlockJoinString so that the columns and the Neu/Ae joins appear
            ' together.
            .Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix) & "", ""))
            Return .ToString
        End With
        End Function
        ''' <summary>
        ''' Joins only the lookup tables and never the software table itself, so the caller must
        ''' already have that table in scope under the alias prefix. For prefix "S" the country join
        ''' reads "LEFT JOIN A_Land AS SLnd ON S.HptSubVtrSoftI_LndIdKey = SLnd.Lnd_IdKey AND
        ''' SLnd.LoeschDat IS NULL".
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder : With tmpStringBuilder
            'Für Adresse:
            .Append("LEFT JOIN A_Land AS " & prefix & "Lnd ON " & prefix & ".HptSubVtrSoftI_LndIdKey = " & prefix & "Lnd.Lnd_IdKey AND " & prefix & "Lnd.LoeschDat IS NULL ")
            ' Every lookup uses LEFT JOIN with a LoeschDat IS NULL filter, so a missing or
            ' soft-deleted federal state gives NULL columns and the software row is kept.
            .Append("LEFT JOIN B_Bundesland AS " & prefix & "Bl ON " & prefix & ".HptSubVtrSoftI_BlIdKey = " & prefix & "Bl.Bl_IdKey AND " & prefix & "Bl.LoeschDat IS NULL ")
            .Append("LEFT JOIN A_Sprache AS " & prefix & "Sprach ON " & prefix & ".HptSubVtrSoftI_SprachIdKey = " & prefix & "Sprach.Sprach_IdKey AND " & prefix & "Sprach.LoeschDat IS NULL ")
            'Für Anschrift:
            .Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            ' The joins come in a fixed order: country, federal state, language, then the optional
            ' audit joins. Each fragment ends with a space, so they can be concatenated directly.
            Return .ToString
        End With
        End Function

    End Class

    ''' <summary>
    ''' Describes a main record's link to a distributor, including payment, delivery, currency,
    ''' credit limit, lock and sales-plan settings, and maps to table C_HauptKundeSubLieferant.
    ''' </summary>
    Public Class clsMainCustomerSubDistributor
        Implements ICloneable

        '30.01.2018: Neus SubVerLi
        Public IdKey As Long = -1
        ''' <summary>
        ''' Stays -1 unless the parent main record is being saved anew together with this entry.
        ''' </summary>
        Public MainIdKey As Long = -1 'Wir nur genutzt, wenn Main für Unter_C neu gepeichert wird.
        Public clsMain_Distributor As New clsMain
        ''' <summary>
        ''' The existing comment marks this as output only, so save code should take the distributor
        ''' from clsMain_Distributor and never from this field.
        ''' </summary>
        Public clsMain_Agent As New clsMain 'Nur zur Ausgabe des Vertreters! (Niemals für Save verwenden!)
        Public clsMainType As New clsMainType 'Haupt Subtyp Kunden (wird zu Anlage für Haupt Typ Kunden: Ausgehend von Verband)
        Public clsCSDate_Since As New clsCSDate
        Public Number As String = ""
        Public Category As String = ""
        Public clsPaymentPractice As New clsPaymentPractice
        Public clsDeliveryCondition As New clsDeliveryCondition
        Public clsDispatch As New clsDispatch 'Versandart
        Public clsDocumentNote As New clsDocumentNote
        Public clsCurrency As New clsCurrency 'Währung
        ''' <summary>
        ''' Assigning Nothing to a Decimal in VB gives 0, so an unset limit cannot be told apart
        ''' from a real limit of zero.
        ''' </summary>
        Public Limit As Decimal = Nothing 'Bonitätsgrenze
        Public LimitVergabe As String = "" 'Bonität vergeben wenn ""
        Public Allowance As Double = Nothing
        Public PriceCategory As Long = Nothing
        ''' <summary>
        ''' Nothing on a Boolean gives False, so Lock, AssortmentLimit, Standard and the other
        ''' Boolean flags all start as False.
        ''' </summary>
        Public Lock As Boolean = Nothing
        Public LockInfo As String = ""
        Public AssortmentLimit As Boolean = Nothing 'Sortimentsbegrenzung
        Public Standard As Boolean = Nothing 'Standardlieferant ja/nein
        Public clsContactRhythmus As New clsContactRhythmus
        Public SalesPlan As Decimal = Nothing
        Public ExistingNoticeIdKey As Long = Nothing
        Public ExistingInfoIdKey As Long = Nothing
        Public clsMainDistributorSalesPlan As New clsMainDistributorSalesPlan
        Public clsMainDistributorAdditionalInfo As New clsMainDistributorAdditionalInfo
        Public OtherInfo1 As String = ""
        Public OtherInfo2 As String = ""
        Public OtherInfo3 As String = ""
        Public DispositionTerminated As Boolean = Nothing 'Disposition Beendet? ja/nein
        Public MORERelevant As Boolean = Nothing 'MORE-Lieferant relevant?
        ''' <summary>
        ''' This is the only flag in the class that starts as True, so a new instance asks for the
        ''' meeting update unless it is switched off.
        ''' </summary>
        Public MOREDoMeetingUpdate As Boolean = True
        ''' <summary>
        ''' Unlike the other reference fields this one has no New, so it stays Nothing until load
        ''' code fills it in. Clone checks for that case.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo 'Used for Load information (Single: because in root of C_Haupt file information)

        ''' <summary>
        ''' Makes a deep copy by calling Clone on every nested object and copying value fields and
        ''' strings directly. Every nested field except clsSaveInfo is called without a Nothing
        ''' check, so setting one of them to Nothing makes this method throw a
        ''' NullReferenceException.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainCustomerSubDistributor()
            With Me
                tmpClone.IdKey = .IdKey
                tmpClone.MainIdKey = .MainIdKey
                tmpClone.clsMain_Distributor = CType(.clsMain_Distributor.Clone(), clsMain)
                tmpClone.clsMain_Agent = CType(.clsMain_Agent.Clone(), clsMain)
                tmpClone.clsMainType = CType(.clsMainType.Clone(), clsMainType)
                tmpClone.clsCSDate_Since = CType(.clsCSDate_Since.Clone(), clsCSDate)
                tmpClone.Number = .Number
                tmpClone.Category = .Category
                tmpClone.clsPaymentPractice = CType(.clsPaymentPractice.Clone(), clsPaymentPractice)
                tmpClone.clsDeliveryCondition = CType(.clsDeliveryCondition.Clone(), clsDeliveryCondition)
                tmpClone.clsDispatch = CType(.clsDispatch.Clone(), clsDispatch)
                tmpClone.clsDocumentNote = CType(.clsDocumentNote.Clone(), clsDocumentNote)
                tmpClone.clsCurrency = CType(.clsCurrency.Clone(), clsCurrency)
                tmpClone.Limit = .Limit
                tmpClone.LimitVergabe = .LimitVergabe
                tmpClone.Allowance = .Allowance
                tmpClone.PriceCategory = .PriceCategory
                tmpClone.Lock = .Lock
                tmpClone.LockInfo = .LockInfo
                tmpClone.AssortmentLimit = .AssortmentLimit
                tmpClone.Standard = .Standard
                tmpClone.clsContactRhythmus = CType(.clsContactRhythmus.Clone(), clsContactRhythmus)
                tmpClone.SalesPlan = .SalesPlan
                tmpClone.ExistingNoticeIdKey = .ExistingNoticeIdKey
                tmpClone.ExistingInfoIdKey = .ExistingInfoIdKey
                tmpClone.clsMainDistributorSalesPlan = CType(.clsMainDistributorSalesPlan.Clone(), clsMainDistributorSalesPlan)
                tmpClone.clsMainDistributorAdditionalInfo = CType(.clsMainDistributorAdditionalInfo.Clone(), clsMainDistributorAdditionalInfo)
                tmpClone.OtherInfo1 = .OtherInfo1
                tmpClone.OtherInfo2 = .OtherInfo2
                tmpClone.OtherInfo3 = .OtherInfo3
                tmpClone.DispositionTerminated = .DispositionTerminated
                tmpClone.MORERelevant = .MORERelevant
                tmpClone.MOREDoMeetingUpdate = .MOREDoMeetingUpdate
                ' A Nothing audit record stays Nothing in the copy. Any other value is cloned.
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, CType(.clsSaveInfo.Clone(), clsSaveInfo))
            End With

            Return tmpClone

        End Function

        ''' <summary>
        ''' The property has no As clause, so under Option Strict Off it returns Object holding the
        ''' table name string. The primary-key property below works the same way.
        ''' </summary>
        Public Overloads ReadOnly Property dbTableName()
            Get
                Return "C_HauptKundeSubLieferant"
            End Get
        End Property
        Public Overloads ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptKdSubLf_IdKey"
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Describes a main record's link to an agent, with its number, category, tour, contact
    ''' frequency and two standard flags. It is stored in C_HauptKundeSubVertreter.
    ''' </summary>
    Public Class clsMainCustomerSubAgent
        Implements ICloneable

        '30.01.2018: Neus SubVerLi
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1 'Wir nur genutzt, wenn Main für Unter_C neu gepeichert wird.
        Public clsMain_Agent As New clsMain
        Public clsCSDate_Since As New clsCSDate
        Public Number As String = ""
        Public Category As String = ""
        Public clsTour As New clsTour
        ''' <summary>
        ''' Nothing on a Long gives 0, so a frequency that was never set reads as zero.
        ''' </summary>
        Public ContactFrequency As Long = Nothing
        Public ContactInfo As String = ""
        Public Standard As Boolean = Nothing 'Standardlieferant ja/nein
        Public Standard2 As Boolean = Nothing 'Standardlieferant ja/nein
        Public clsSaveInfo As clsSaveInfo 'Used for Load information (Single: because in root of C_Haupt file information)

        ''' <summary>
        ''' Makes a deep copy. clsMain_Agent, clsCSDate_Since and clsTour are cloned without a
        ''' Nothing check and must be set. clsSaveInfo may be Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainCustomerSubAgent()
            With Me
                tmpClone.IdKey = .IdKey
                tmpClone.MainIdKey = .MainIdKey
                tmpClone.clsMain_Agent = CType(.clsMain_Agent.Clone(), clsMain)
                tmpClone.clsCSDate_Since = CType(.clsCSDate_Since.Clone(), clsCSDate)
                tmpClone.Number = .Number
                tmpClone.Category = .Category
                tmpClone.clsTour = CType(.clsTour.Clone(), clsTour)
                tmpClone.ContactFrequency = .ContactFrequency
                tmpClone.ContactInfo = .ContactInfo
                tmpClone.Standard = .Standard
                tmpClone.Standard2 = .Standard2
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, CType(.clsSaveInfo.Clone(), clsSaveInfo))
            End With

            Return tmpClone

        End Function

        Public Overloads ReadOnly Property dbTableName()
            Get
                Return "C_HauptKundeSubVertreter"
            End Get
        End Property
        Public Overloads ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptKdSubVt_IdKey"
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Links one agent main record under another and holds only the keys, the agent and the audit
    ''' record. It is stored in C_HauptVertreterSubVertreter.
    ''' </summary>
    Public Class clsMainAgentSubAgent
        Implements ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1 'Wir nur genutzt, wenn Main für Unter_C neu gepeichert wird.
        Public clsMain_Agent As New clsMain
        Public clsSaveInfo As clsSaveInfo 'Used for Load information (Single: because in root of C_Haupt file information)

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainAgentSubAgent()
            With Me
                tmpClone.IdKey = .IdKey
                tmpClone.MainIdKey = .MainIdKey
                tmpClone.clsMain_Agent = CType(.clsMain_Agent.Clone(), clsMain)
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, CType(.clsSaveInfo.Clone(), clsSaveInfo))
            End With
            Return tmpClone
        End Function

        Public Overloads ReadOnly Property dbTableName()
            Get
                Return "C_HauptVertreterSubVertreter"
            End Get
        End Property
        Public Overloads ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptVtSubVt_IdKey"
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Attaches an object main record to a main record, stored in C_HauptSubObjekt. It follows the
    ''' same key and Clone pattern as the other link classes.
    ''' </summary>
    Public Class clsMainSubObject
        Implements ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1 'Nur wenn neu von Objekt
        Public clsMain_Object As New clsMain

        Public clsSaveInfo As clsSaveInfo 'Nur zur Ausgabe der Schreibinformationen (Neu Hpt etc.)

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainSubObject()
            With Me
                tmpClone.IdKey = .IdKey
                tmpClone.MainIdKey = .MainIdKey
                tmpClone.clsMain_Object = CType(.clsMain_Object.Clone(), clsMain)
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, CType(.clsSaveInfo.Clone(), clsSaveInfo))
            End With


            Return tmpClone

        End Function

        Public Overloads ReadOnly Property dbTableName()
            Get
                Return "C_HauptSubObjekt"
            End Get
        End Property
        Public Overloads ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptSubObj_IdKey"
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Describes a main record's membership in an association, with member number, central number,
    ''' category and a standard flag. It is stored in C_HauptKundeSubVerband.
    ''' </summary>
    Public Class clsMainCustomerSubAssociation
        Implements ICloneable

        '30.01.2018: Neus SubVerLi
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1 'Wir nur genutzt, wenn Main für Unter_C neu gepeichert wird.
        Public clsMain_Association As New clsMain 'Nur zur Ausgabe des Verbandes
        Public clsCSDate_Since As New clsCSDate
        Public Number As String = ""
        Public CentralNumber As String = ""
        Public Category As String = ""
        Public Standard As Boolean = Nothing 'Standardlieferant ja/nein
        Public clsSaveInfo As clsSaveInfo 'Used for Load information (Single: because in root of C_Haupt file information)

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainCustomerSubAssociation()
            With Me
                tmpClone.IdKey = .IdKey
                tmpClone.MainIdKey = .MainIdKey
                tmpClone.clsMain_Association = CType(.clsMain_Association.Clone(), clsMain)
                tmpClone.clsCSDate_Since = CType(.clsCSDate_Since.Clone(), clsCSDate)
                tmpClone.Number = .Number
                tmpClone.CentralNumber = .CentralNumber
                tmpClone.Category = .Category
                tmpClone.Standard = .Standard
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, CType(.clsSaveInfo.Clone(), clsSaveInfo))
            End With


            Return tmpClone

        End Function

        Public Overloads ReadOnly Property dbTableName()
            Get
                Return "C_HauptKundeSubVerband"
            End Get
        End Property
        Public Overloads ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptKdSubVb_IdKey"
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Holds a producer number and a main type for one main record, keyed by MainIdKey and stored
    ''' in C_HauptHerstellerZusatz.
    ''' </summary>
    Public Class clsMainProducerAdditionalInfo
        Implements ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1

        Public Number As String = ""
        Public clsMainType As New clsMainType

        Public clsSaveInfo As clsSaveInfo 'Nur zur Ausgabe

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainProducerAdditionalInfo()
            With Me
                tmpClone.IdKey = .IdKey
                tmpClone.MainIdKey = .MainIdKey
                tmpClone.Number = .Number
                tmpClone.clsMainType = CType(.clsMainType.Clone(), clsMainType)
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, CType(.clsSaveInfo.Clone(), clsSaveInfo))
            End With
            Return tmpClone
        End Function

        Public Overloads ReadOnly Property dbTableName()
            Get
                Return "C_HauptHerstellerZusatz"
            End Get
        End Property
        Public Overloads ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptHstZ_IdKey"
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Holds a short and a long internet description for one main record, and can build its own
    ''' select columns and join against B_HauptInternetZusatz.
    ''' </summary>
    Public Class clsMainAdditionalInternetInfo
        Implements ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1

        Public DescriptionShort As String = ""
        Public DescriptionHtmL As String = ""

        Public clsSaveInfo As clsSaveInfo 'Nur zur Ausgabe

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainAdditionalInternetInfo()
            With Me
                tmpClone.IdKey = .IdKey
                tmpClone.MainIdKey = .MainIdKey
                tmpClone.DescriptionShort = .DescriptionShort
                tmpClone.DescriptionHtmL = .DescriptionHtmL.Clone
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, CType(.clsSaveInfo.Clone(), clsSaveInfo))
            End With
            Return tmpClone
        End Function

        ''' <summary>
        ''' Lists the four HptIntZ columns, each labelled "[prefix.Column]". The entries keep their
        ''' trailing ", ", so the result ends in a separator.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder : With tmpStringBuilder
            .Append(prefix & ".HptIntZ_IdKey AS [" & prefix & ".HptIntZ_IdKey], ")
            .Append(prefix & ".HptIntZ_HptIdKey AS [" & prefix & ".HptIntZ_HptIdKey], ")
            .Append(prefix & ".HptIntZ_BeschreibungKurz AS [" & prefix & ".HptIntZ_BeschreibungKurz], ")
            .Append(prefix & ".HptIntZ_BeschreibungLang AS [" & prefix & ".HptIntZ_BeschreibungLang], ")
            Return .ToString
        End With
        End Function
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder : With tmpStringBuilder
            .Append(getSqlFieldsString(prefix))
            .Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix) & "", ""))
            Return .ToString
        End With
        End Function
        ''' <summary>
        ''' Joins B_HauptInternetZusatz under the alias prefix, matching its HptIntZ_HptIdKey to
        ''' tmpSourceIdField. That field must be a qualified column already in scope, such as
        ''' "H.Hpt_IdKey". The prefix and field are inserted verbatim into the SQL text.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder : With tmpStringBuilder
            .Append("LEFT JOIN B_HauptInternetZusatz AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptIntZ_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")
            'Für Anschrift:
            .Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            Return .ToString
        End With
        End Function

        Public Overloads ReadOnly Property dbTableName()
            Get
                Return "B_HauptInternetZusatz"
            End Get
        End Property
        Public Overloads ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptIntZ_IdKey"
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Holds one image of a main record, with its name, bytes, image type and standard flag. It
    ''' maps to B_Bilder and can build its own select columns and joins.
    ''' </summary>
    Public Class clsMainImage
        Implements ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public ImageName As String = ""
        ''' <summary>
        ''' A raw byte array that stays Nothing until it is filled in.
        ''' </summary>
        Public Image As Byte() 'Geändert am 04.11.2016
        Public enumImageType As enumImageType = enumImageType.None
        Public Standard As Boolean = Nothing

        Public clsSaveInfo As clsSaveInfo 'Nur zur Ausgabe der Schreibinformationen (Neu Hpt etc.)

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainImage()
            With Me
                tmpClone.IdKey = .IdKey
                tmpClone.MainIdKey = .MainIdKey
                tmpClone.ImageName = .ImageName
                ' The array reference is copied rather than its contents, so the clone and the
                ' source point to the same bytes. clsMainAddressImage, by contrast, copies its
                ' arrays.
                tmpClone.Image = .Image
                tmpClone.enumImageType = .enumImageType
                tmpClone.Standard = .Standard
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, CType(.clsSaveInfo.Clone(), clsSaveInfo))
            End With

            Return tmpClone

        End Function

        ''' <summary>
        ''' Lists the B_Bilder columns under the alias prefix, each labelled "[prefix.Column]". When
        ''' getImage is True, one more entry is appended to the end, and the result always ends in
        ''' ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String, ByVal getImage As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder : With tmpStringBuilder
            .Append(prefix & ".Bld_IdKey AS [" & prefix & ".Bld_IdKey], ")
            .Append(prefix & ".Bld_HptIdKey AS [" & prefix & ".Bld_HptIdKey], ")
            .Append(prefix & ".Bld_Bezeichnung AS [" & prefix & ".Bld_Bezeichnung], ")
            .Append(prefix & ".Bld_ImageArt AS [" & prefix & ".Bld_ImageArt], ")
            .Append(prefix & ".Bld_Standard AS [" & prefix & ".Bld_Standard], ")
            If getImage Then .Append(prefix & ".Bld_Bezeichnung AS [" & prefix & ".Bld_Bezeichnung], ")
            Return .ToString
        End With
        End Function
        ''' <summary>
        ''' Builds the image columns and, when getSaveInfo is True, the audit columns under the same
        ''' prefix. It pairs with getSqlBlockCompleteJoinString called with the same prefix and
        ''' flag.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getImage As Boolean, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder : With tmpStringBuilder
            .Append(getSqlFieldsString(prefix, getImage))
            'Zusätzlich
            .Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix) & "", ""))
            Return .ToString
        End With
        End Function
        ''' <summary>
        ''' Joins B_Bilder under the alias prefix itself and then adds the audit joins built on
        ''' that same alias. tmpSourceIdField must be a qualified column already in scope.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder : With tmpStringBuilder
            'Für Bilder:
            .Append("LEFT JOIN B_Bilder AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Bld_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")
            ' Reuses getSqlBlockJoinString so that the audit joins here are built exactly as when
            ' the B_Bilder alias is joined elsewhere.
            .Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return .ToString
        End With
        End Function
        ''' <summary>
        ''' Adds only the optional Neu/Ae audit joins. It needs the prefix alias to be joined
        ''' already, which getSqlBlockCompleteJoinString does just before calling it.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder : With tmpStringBuilder
            'Für Anschrift:
            .Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            Return .ToString
        End With
        End Function

        Public Overloads ReadOnly Property dbTableName()
            Get
                Return "B_Bilder"
            End Get
        End Property
        Public Overloads ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Bld_IdKey"
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Holds the picture and icon bytes for an address, keyed by AddressIdKey and stored in
    ''' C_AdresseBild.
    ''' </summary>
    Public Class clsMainAddressImage
        Implements ICloneable

        Public IdKey As Long = -1
        Public AddressIdKey As Long = -1 'Resource
        Public Picture As Byte()
        Public Icon As Byte()

        Public clsSaveInfo As clsSaveInfo 'Nur zur Ausgabe der Schreibinfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainAddressImage()
            With Me
                tmpClone.IdKey = .IdKey
                tmpClone.AddressIdKey = .AddressIdKey
                ' Copies the picture and icon arrays into new arrays when they are present, so
                ' edits to the clone's bytes leave the source unchanged. A Nothing array stays
                ' Nothing.
                tmpClone.Picture = If(.Picture Is Nothing, Nothing, CType(.Picture.Clone(), Byte()))
                tmpClone.Icon = If(.Icon Is Nothing, Nothing, CType(.Icon.Clone(), Byte()))
                tmpClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, CType(.clsSaveInfo.Clone(), clsSaveInfo))
            End With
            Return tmpClone
        End Function

        Public Overloads ReadOnly Property dbTableName()
            Get
                Return "C_AdresseBild"
            End Get
        End Property
        Public Overloads ReadOnly Property dbPrimaryFieldName()
            Get
                Return "AdrBld_IdKey"
            End Get
        End Property

    End Class

    Partial Public Class clsContactpersonSignature
        Implements ICloneable

        ''' <summary>
        ''' Has the same shape as clsMainAddressImage without the icon. The keys start at -1 and the
        ''' picture stays Nothing until it is filled in.
        ''' </summary>
        Public IdKey As Long = -1
        Public AddressIdKey As Long = -1 'Resource
        Public Picture As Byte()

        ''' <summary>
        ''' Has no New, so it is Nothing until load code sets it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo 'Nur zur Ausgabe der Schreibinfo

    End Class

End Class
