' Defines nested filter classes inside CSStructure, each holding the criteria of one kind of
' search as public fields: Boolean switches, from/to clsCSDate pairs, number strings and
' clsSQLSelectDefinition selections. Every class implements ICloneable by building a new instance
' and copying each field one by one, calling Clone on the nested date and selection objects
' instead of assigning their references. The sales volume and commission filters also expose
' read-only properties that pair one selection with a fixed aliased column and pass both to
' getSQLSearchBoxSelectString to get a SQL condition. The Changed flag is only initialised and
' copied here and never set, so keeping it current is left to callers.
Partial Public Class CSStructure

    Partial Class clsSearchObjectAdditionalInfo
        Implements ICloneable


        ''' <summary>
        ''' Completes ICloneable for the part of clsSearchObjectAdditionalInfo that is declared
        ''' elsewhere in the partial class. Plain values are assigned, and each date and selection
        ''' object is replaced by the result of its own Clone. A field added to the other part must
        ''' also be added here, or a clone keeps the default that New gives that field.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim objNew As New clsSearchObjectAdditionalInfo


            objNew.PrintChoiceTransfer = PrintChoiceTransfer

            objNew.ObjectSince = ObjectSince
            ' From and To are cloned separately and never compared, so a reversed range such as
            ' From after To is copied unchanged.
            objNew.clsCSDate_ObjectSinceFrom = clsCSDate_ObjectSinceFrom.Clone
            objNew.clsCSDate_ObjectSinceTo = clsCSDate_ObjectSinceTo.Clone
            objNew.ObjectNumber = ObjectNumber

            ' ObjectEnd and ObjectNotEnd are copied independently. Nothing here ties them
            ' together, so the copy keeps whatever combination the source has, including both
            ' true.
            objNew.ObjectEnd = ObjectEnd
            objNew.ObjectNotEnd = ObjectNotEnd
            objNew.ObjectEndSince = ObjectEndSince
            objNew.clsCSDate_ObjectEndSinceFrom = clsCSDate_ObjectEndSinceFrom.Clone
            objNew.clsCSDate_ObjectEndSinceTo = clsCSDate_ObjectEndSinceTo.Clone

            ' This part of the class carries a single selection definition, which is cloned like
            ' the date objects.
            objNew.clsSQLSelectDefinition_MainType = clsSQLSelectDefinition_MainType.Clone

            ' Copying Changed gives the copy the same edit state as the source, so a clone of an
            ' edited filter also reports itself as changed.
            objNew.Changed = Changed

            Return objNew
        End Function

    End Class

    ''' <summary>
    ''' Each clsSQLSelectDefinition and clsCSDate field starts as a new instance. Clone and the
    ''' _SQLSearch properties therefore dereference them without a null check, which holds only as
    ''' long as no caller assigns Nothing to one of these public fields.
    ''' </summary>
    Class clsSearchSalesVolumeFilter
        Implements ICloneable

        ''' <summary>
        ''' Selected appears only in this filter among the classes here. Like the other flags it is
        ''' only stored and copied.
        ''' </summary>
        Public Selected As Boolean = False
        Public PrintChoiceTransfer As Boolean = False

        ''' <summary>
        ''' Two independent switches. This class stores the period bounds below whether or not
        ''' QueryPeriodSalesVolume is set, and never reads either switch itself.
        ''' </summary>
        Public QueryMainSalesVolume As Boolean = False
        Public QueryPeriodSalesVolume As Boolean = False

        Public clsCSDate_PeriodSalesVolumeFrom As clsCSDate = New clsCSDate
        Public clsCSDate_PeriodSalesVolumeTo As clsCSDate = New clsCSDate

        ''' <summary>
        ''' Assigning Nothing to a Decimal yields 0, so both bounds start at 0, and an unset bound
        ''' cannot be told apart from a bound of zero by its value alone.
        ''' </summary>
        Public SalesVolumeFrom As Decimal = Nothing
        Public SalesVolumeTo As Decimal = Nothing

        ''' <summary>
        ''' Starts at None; Clone copies the enum value directly.
        ''' </summary>
        Public enumStatisticCharacter As enumStatisticType = enumStatisticType.None

        ''' <summary>
        ''' Eight of the ten selections below have a matching _SQLSearch property. Object and
        ''' Project have none in this class and are only stored and cloned.
        ''' </summary>
        Public clsSQLSelectDefinition_DocumentSource As clsSQLSelectDefinition = New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_DocumentType As clsSQLSelectDefinition = New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_PaymentPractice As clsSQLSelectDefinition = New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Distributor As clsSQLSelectDefinition = New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_MaterialGroup As clsSQLSelectDefinition = New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Agent As clsSQLSelectDefinition = New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Association As clsSQLSelectDefinition = New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_DocumentNote As clsSQLSelectDefinition = New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Object As clsSQLSelectDefinition = New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Project As clsSQLSelectDefinition = New clsSQLSelectDefinition

        Public Changed As Boolean = False

        ''' <summary>
        ''' Each SQL fragment names its column through a table alias, here Bel. The query that
        ''' the fragment is inserted into must define that alias, or the database rejects the
        ''' statement. The same holds for BelZArt, SubHptLf, SubHptVt, ArtSubWgSubWg, SubHptVb and BelMrk
        ''' below.
        ''' </summary>
        Public ReadOnly Property DocumentSource_SQLSearch() As String
            Get
                ' Passes the qualified column name and the selection's Select, Negative and
                ' SelectedBlock values to getSQLSearchBoxSelectString, then returns the result
                ' unchanged. The getter runs on every read, so the text follows the definition's
                ' current state.
                Return getSQLSearchBoxSelectString("Bel.Bel_GrundBelegArt", clsSQLSelectDefinition_DocumentSource.Select, clsSQLSelectDefinition_DocumentSource.Negative, clsSQLSelectDefinition_DocumentSource.SelectedBlock)
            End Get
        End Property


        Public ReadOnly Property DocumentType_SQLSearch() As String
            Get
                ' Uses the same Bel alias as DocumentSource but a different column, so both
                ' fragments can go into one query that defines Bel once.
                Return getSQLSearchBoxSelectString("Bel.Bel_BelegArt", clsSQLSelectDefinition_DocumentType.Select, clsSQLSelectDefinition_DocumentType.Negative, clsSQLSelectDefinition_DocumentType.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property PaymentPractice_SQLSearch() As String
            Get
                ' The PaymentPractice selection exists in this filter and in the main document
                ' filter, but only this class turns it into SQL text.
                Return getSQLSearchBoxSelectString("BelZArt.BelZArt_ZArtIdKey", clsSQLSelectDefinition_PaymentPractice.Select, clsSQLSelectDefinition_PaymentPractice.Negative, clsSQLSelectDefinition_PaymentPractice.SelectedBlock)
            End Get
        End Property


        Public ReadOnly Property Distributor_SQLSearch() As String
            Get
                ' DocumentSource, DocumentType, Distributor and Agent use the same column strings
                ' in clsSearchProvisionFilter. Renaming one of these columns means changing it in
                ' both classes.
                Return getSQLSearchBoxSelectString("SubHptLf.SubHptLf_HptIdKey", clsSQLSelectDefinition_Distributor.Select, clsSQLSelectDefinition_Distributor.Negative, clsSQLSelectDefinition_Distributor.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property MaterialGroup_SQLSearch() As String
            Get
                ' MaterialGroup and Association appear only in this filter among the classes here.
                Return getSQLSearchBoxSelectString("ArtSubWgSubWg.ArtSubWgSubWg_WgIdKey", clsSQLSelectDefinition_MaterialGroup.Select, clsSQLSelectDefinition_MaterialGroup.Negative, clsSQLSelectDefinition_MaterialGroup.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property Agent_SQLSearch() As String
            Get
                ' Agent and Distributor both filter on a _HptIdKey column, but through different
                ' aliases, so each selection restricts its own joined table.
                Return getSQLSearchBoxSelectString("SubHptVt.SubHptVt_HptIdKey", clsSQLSelectDefinition_Agent.Select, clsSQLSelectDefinition_Agent.Negative, clsSQLSelectDefinition_Agent.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property Association_SQLSearch() As String
            Get
                Return getSQLSearchBoxSelectString("SubHptVb.SubHptVb_HptIdKey", clsSQLSelectDefinition_Association.Select, clsSQLSelectDefinition_Association.Negative, clsSQLSelectDefinition_Association.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property DocumentNote_SQLSearch() As String
            Get
                ' Follows the same pattern as the properties above. An empty or unset selection
                ' gives whatever getSQLSearchBoxSelectString returns for it; this class does not
                ' check for that case.
                Return getSQLSearchBoxSelectString("BelMrk.BelMrk_MrkIdKey", clsSQLSelectDefinition_DocumentNote.Select, clsSQLSelectDefinition_DocumentNote.Negative, clsSQLSelectDefinition_DocumentNote.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Copies every field declared in this class, including Selected, Object and Project. If a
        ''' caller has set any nested date or selection field to Nothing, the Clone call on it
        ''' throws a NullReferenceException.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim objNew As New clsSearchSalesVolumeFilter

            objNew.Selected = Selected
            objNew.PrintChoiceTransfer = PrintChoiceTransfer

            objNew.QueryMainSalesVolume = QueryMainSalesVolume
            objNew.QueryPeriodSalesVolume = QueryPeriodSalesVolume
            ' The period bounds are cloned even when QueryPeriodSalesVolume is False, so turning
            ' the switch on in the copy later finds the same bounds as in the source.
            objNew.clsCSDate_PeriodSalesVolumeFrom = clsCSDate_PeriodSalesVolumeFrom.Clone
            objNew.clsCSDate_PeriodSalesVolumeTo = clsCSDate_PeriodSalesVolumeTo.Clone

            ' Decimal and enum fields are value types, so plain assignment gives the copy its own
            ' values.
            objNew.SalesVolumeFrom = SalesVolumeFrom
            objNew.SalesVolumeTo = SalesVolumeTo
            objNew.enumStatisticCharacter = enumStatisticCharacter

            objNew.clsSQLSelectDefinition_DocumentSource = clsSQLSelectDefinition_DocumentSource.Clone
            objNew.clsSQLSelectDefinition_DocumentType = clsSQLSelectDefinition_DocumentType.Clone
            objNew.clsSQLSelectDefinition_PaymentPractice = clsSQLSelectDefinition_PaymentPractice.Clone
            objNew.clsSQLSelectDefinition_Distributor = clsSQLSelectDefinition_Distributor.Clone
            objNew.clsSQLSelectDefinition_MaterialGroup = clsSQLSelectDefinition_MaterialGroup.Clone
            objNew.clsSQLSelectDefinition_Agent = clsSQLSelectDefinition_Agent.Clone
            objNew.clsSQLSelectDefinition_Association = clsSQLSelectDefinition_Association.Clone
            objNew.clsSQLSelectDefinition_DocumentNote = clsSQLSelectDefinition_DocumentNote.Clone

            ' Object and Project have no SQL property here, but they are still cloned so that a
            ' copy round-trips the full filter.
            objNew.clsSQLSelectDefinition_Object = clsSQLSelectDefinition_Object.Clone
            objNew.clsSQLSelectDefinition_Project = clsSQLSelectDefinition_Project.Clone

            ' Carries the edit state over to the copy.
            objNew.Changed = Changed

            Return objNew
        End Function

    End Class


    ''' <summary>
    ''' The broadest filter here: four switched date ranges, number strings, status flags and twelve
    ''' selection definitions. Unlike the sales volume and commission filters it has no _SQLSearch
    ''' properties, so it builds no SQL text itself.
    ''' </summary>
    Class clsSearchMainDocumentFilter
        Implements ICloneable

        Public PrintChoiceTransfer As Boolean = False

        Public QueryDocumentDate As Boolean = False

        Public clsCSDate_DocumentDateFrom As clsCSDate = New clsCSDate
        Public clsCSDate_DocumentDateTo As clsCSDate = New clsCSDate

        Public QueryCreationDate As Boolean = False

        Public clsCSDate_CreationDateFrom As clsCSDate = New clsCSDate
        Public clsCSDate_CreationDateTo As clsCSDate = New clsCSDate

        ''' <summary>
        ''' Number fields default to an empty string. Strings are immutable in .NET, so assigning
        ''' them in Clone is enough to give the copy values that cannot change through the source.
        ''' </summary>
        Public DocumentNumber As String = ""
        Public DocumentNumberFree As String = ""
        Public ProcessNumber As String = ""

        ''' <summary>
        ''' The customer document date has its own switch and its own range, separate from the
        ''' document date above.
        ''' </summary>
        Public QueryDocumentDateCustomer As Boolean = False

        Public clsCSDate_DocumentDateCustomerFrom As clsCSDate = New clsCSDate
        Public clsCSDate_DocumentDateCustomerTo As clsCSDate = New clsCSDate

        Public DocumentNumberCustomer As String = ""
        Public DocumentSignCustomer As String = ""

        ''' <summary>
        ''' Switch for the dunning date range that follows. The separate clsCsDate_DunningDate near
        ''' the end of the class has no switch of its own.
        ''' </summary>
        Public QueryDunningDate As Boolean = False

        Public clsCSDate_DunningDateFrom As clsCSDate = New clsCSDate
        Public clsCSDate_DunningDateTo As clsCSDate = New clsCSDate

        ''Eingehende Zahlungen nicht OK
        Public IncomingPaymentsNotOK As Boolean = False

        ''Daten in Druck genommen
        Public InPrintData As Boolean = False

        ''Ungedruckte Daten
        Public UnpressedData As Boolean = False

        ''Gelabelte Daten
        Public LabeledData As Boolean = False

        ''Ungelabelte Daten
        Public UnLabeledData As Boolean = False

        ''Mahnung durchgeführt
        Public DunningYes As Boolean = False

        ''Mahnung nicht durchgeführt
        Public DunningNo As Boolean = False

        ''Keine Übernahme in die Buchhaltung
        Public TakeOverStatus_none As Boolean = False

        ''Teilweise Übernahme in die Buchhaltung
        Public TakeOverStatus_part As Boolean = False

        ''Komplette Übernahme in die Buchhaltung
        Public TakeOverStatus_complete As Boolean = False


        'Dokument Id
        Public DocumentId As Long = -1

        ''Selektion Belegart
        Public clsSQLSelectDefinition_DocumentSource As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Dokumenten Type
        Public clsSQLSelectDefinition_DocumentType As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Zahlungspraxis
        Public clsSQLSelectDefinition_PaymentPractice As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Lieferbedingung
        Public clsSQLSelectDefinition_DeliveryCondition As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Versande weg
        Public clsSQLSelectDefinition_Dispatch As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''' <summary>
        ''' Selection of dunning letters. It is cloned together with the other eleven definitions.
        ''' </summary>
        Public clsSQLSelectDefinition_DunningLetter As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Objekt
        Public clsSQLSelectDefinition_Object As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Projekt
        Public clsSQLSelectDefinition_Project As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Saison
        Public clsSQLSelectDefinition_Saison As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Lieferant
        Public clsSQLSelectDefinition_Distributor As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Vertreter
        Public clsSQLSelectDefinition_Agent As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Belegnotizen
        Public clsSQLSelectDefinition_DocumentNote As clsSQLSelectDefinition = New clsSQLSelectDefinition


        ''' <summary>
        ''' A single dunning date, held beside the DunningDateFrom/To range. Clone copies it after
        ''' the selection definitions.
        ''' </summary>
        Public clsCsDate_DunningDate As clsCSDate = New clsCSDate

        ''' <summary>
        ''' As in the other filters, this is only initialised and copied here.
        ''' </summary>
        Public Changed As Boolean = False

        ''' <summary>
        ''' Copies every field declared in this class, in declaration order. Nested date and
        ''' selection objects go through their own Clone, and all others are assigned directly.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            'Objekt neu erstellen
            Dim objNew As New clsSearchMainDocumentFilter

            'Einzelne Eigenschaften kopieren:
            objNew.PrintChoiceTransfer = PrintChoiceTransfer

            objNew.QueryDocumentDate = QueryDocumentDate

            objNew.clsCSDate_DocumentDateFrom = clsCSDate_DocumentDateFrom.Clone
            objNew.clsCSDate_DocumentDateTo = clsCSDate_DocumentDateTo.Clone

            objNew.QueryCreationDate = QueryCreationDate

            objNew.clsCSDate_CreationDateFrom = clsCSDate_CreationDateFrom.Clone
            objNew.clsCSDate_CreationDateTo = clsCSDate_CreationDateTo.Clone

            objNew.DocumentNumber = DocumentNumber
            objNew.DocumentNumberFree = DocumentNumberFree
            objNew.ProcessNumber = ProcessNumber

            objNew.QueryDocumentDateCustomer = QueryDocumentDateCustomer

            objNew.clsCSDate_DocumentDateCustomerFrom = clsCSDate_DocumentDateCustomerFrom.Clone
            objNew.clsCSDate_DocumentDateCustomerTo = clsCSDate_DocumentDateCustomerTo.Clone

            objNew.DocumentNumberCustomer = DocumentNumberCustomer
            objNew.DocumentSignCustomer = DocumentSignCustomer

            objNew.QueryDunningDate = QueryDunningDate

            objNew.clsCSDate_DunningDateFrom = clsCSDate_DunningDateFrom.Clone
            objNew.clsCSDate_DunningDateTo = clsCSDate_DunningDateTo.Clone


            ' Opposite pairs such as LabeledData/UnLabeledData and DunningYes/DunningNo are
            ' separate Booleans. Nothing here stops both or neither from being set, and the copy
            ' keeps the source's combination.
            objNew.IncomingPaymentsNotOK = IncomingPaymentsNotOK
            objNew.InPrintData = InPrintData
            objNew.UnpressedData = UnpressedData
            objNew.LabeledData = LabeledData
            objNew.UnLabeledData = UnLabeledData
            objNew.DunningYes = DunningYes
            objNew.DunningNo = DunningNo

            ' The three take-over flags are likewise independent. For example, TakeOverStatus_none
            ' and TakeOverStatus_complete both True are copied as they are.
            objNew.TakeOverStatus_none = TakeOverStatus_none
            objNew.TakeOverStatus_part = TakeOverStatus_part
            objNew.TakeOverStatus_complete = TakeOverStatus_complete


            ' DocumentId defaults to -1 rather than 0, so a clone of an untouched filter also
            ' carries -1.
            objNew.DocumentId = DocumentId

            ' Option Selektionsdefinition
            objNew.clsSQLSelectDefinition_DocumentSource = clsSQLSelectDefinition_DocumentSource.Clone
            ' Each selection is replaced by its own Clone result. A new selection field added
            ' above must also be added to this block.
            objNew.clsSQLSelectDefinition_DocumentType = clsSQLSelectDefinition_DocumentType.Clone
            objNew.clsSQLSelectDefinition_PaymentPractice = clsSQLSelectDefinition_PaymentPractice.Clone
            objNew.clsSQLSelectDefinition_DeliveryCondition = clsSQLSelectDefinition_DeliveryCondition.Clone
            objNew.clsSQLSelectDefinition_Dispatch = clsSQLSelectDefinition_Dispatch.Clone
            objNew.clsSQLSelectDefinition_DunningLetter = clsSQLSelectDefinition_DunningLetter.Clone
            objNew.clsSQLSelectDefinition_Object = clsSQLSelectDefinition_Object.Clone
            objNew.clsSQLSelectDefinition_Project = clsSQLSelectDefinition_Project.Clone
            objNew.clsSQLSelectDefinition_Saison = clsSQLSelectDefinition_Saison.Clone
            objNew.clsSQLSelectDefinition_Distributor = clsSQLSelectDefinition_Distributor.Clone
            objNew.clsSQLSelectDefinition_Agent = clsSQLSelectDefinition_Agent.Clone
            objNew.clsSQLSelectDefinition_DocumentNote = clsSQLSelectDefinition_DocumentNote.Clone

            ' Cloned separately from the DunningDateFrom/To pair; the two are not linked by this
            ' code.
            objNew.clsCsDate_DunningDate = clsCsDate_DunningDate.Clone

            objNew.Changed = Changed
            Return objNew
        End Function
    End Class

    ''' <summary>
    ''' Holds only a position id, which defaults to -1. Unlike the other filters here it has no
    ''' Changed flag.
    ''' </summary>
    Class clsSearchMainDocumentPositionFilter
        Implements ICloneable

        'Positions Id
        Public PositionId As Long = -1

        'Clone Funktion
        Public Function Clone() As Object Implements System.ICloneable.Clone
            'Objekt neu erstellen
            Dim objNew As New clsSearchMainDocumentPositionFilter

            'Einzelne Eigenschaften kopieren:
            objNew.PositionId = PositionId

            ' Returns the copy typed as Object, as ICloneable requires, so callers cast it back to
            ' clsSearchMainDocumentPositionFilter.
            Return objNew
        End Function
    End Class

    'Rechercheklasse für Hauptbelege
    Class clsSearchMainDocumentBookingFilter
        Implements ICloneable

        '' Druck Auswahlübertragung
        Public PrintChoiceTransfer As Boolean = False

        '' Belegdatum
        Public QueryDocumentDate As Boolean = False

        '' Belegdatum
        Public clsCSDate_DocumentDateFrom As clsCSDate = New clsCSDate
        Public clsCSDate_DocumentDateTo As clsCSDate = New clsCSDate

        ''' <summary>
        ''' A subset of the main document filter's fields: it has no DocumentNumberFree,
        ''' DocumentSignCustomer, creation or dunning dates, and only three selections.
        ''' </summary>
        Public DocumentNumber As String = ""
        Public ProcessNumber As String = ""

        '' Kundenbelegdatum
        Public QueryDocumentDateCustomer As Boolean = False

        '' Kundenbelegdatum
        Public clsCSDate_DocumentDateCustomerFrom As clsCSDate = New clsCSDate
        Public clsCSDate_DocumentDateCustomerTo As clsCSDate = New clsCSDate

        Public DocumentNumberCustomer As String = ""

        '' Masken Parameter

        'Eingehende Zahlungen nicht OK
        Public IncomingPaymentsNotOK As Boolean = False
        'Daten in Druck genommen
        Public InPrintData As Boolean = False
        'Ungedruckte Daten
        Public UnpressedData As Boolean = False

        ' Selektionen 

        ''Selektion Lieferant
        Public clsSQLSelectDefinition_Distributor As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Vertreter
        Public clsSQLSelectDefinition_Agent As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Belegnotizen
        Public clsSQLSelectDefinition_DocumentNote As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Änderungsfeld
        Public Changed As Boolean = False

        'Clone Funktion
        Public Function Clone() As Object Implements System.ICloneable.Clone
            'Objekt neu erstellen
            Dim objNew As New clsSearchMainDocumentBookingFilter

            'Einzelne Eigenschaften kopieren:
            objNew.PrintChoiceTransfer = PrintChoiceTransfer

            ' Copies every field declared in this class, cloning the four dates and three
            ' selections.
            objNew.QueryDocumentDate = QueryDocumentDate

            objNew.clsCSDate_DocumentDateFrom = clsCSDate_DocumentDateFrom.Clone
            objNew.clsCSDate_DocumentDateTo = clsCSDate_DocumentDateTo.Clone

            objNew.DocumentNumber = DocumentNumber
            objNew.ProcessNumber = ProcessNumber

            objNew.QueryDocumentDateCustomer = QueryDocumentDateCustomer

            objNew.clsCSDate_DocumentDateCustomerFrom = clsCSDate_DocumentDateCustomerFrom.Clone
            objNew.clsCSDate_DocumentDateCustomerTo = clsCSDate_DocumentDateCustomerTo.Clone

            objNew.DocumentNumberCustomer = DocumentNumberCustomer

            ' The three mask flags are independent Booleans and are copied as they are.
            objNew.IncomingPaymentsNotOK = IncomingPaymentsNotOK
            objNew.InPrintData = InPrintData
            objNew.UnpressedData = UnpressedData

            ' Only Distributor, Agent and DocumentNote exist here, and this class builds no SQL
            ' text from them.
            objNew.clsSQLSelectDefinition_Distributor = clsSQLSelectDefinition_Distributor.Clone
            objNew.clsSQLSelectDefinition_Agent = clsSQLSelectDefinition_Agent.Clone
            objNew.clsSQLSelectDefinition_DocumentNote = clsSQLSelectDefinition_DocumentNote.Clone

            objNew.Changed = Changed
            Return objNew
        End Function

    End Class

    ''' <summary>
    ''' The smallest date-based filter here: one switched date range and one cash register
    ''' selection.
    ''' </summary>
    Class clsSearchCashRegisterFilter
        Implements ICloneable

        'Druckauswahlübertragung
        Public PrintChoiceTransfer As Boolean = False

        'Datum
        Public QueryDate As Boolean = False

        'Datum
        Public clsCSDate_DateFrom As clsCSDate = New clsCSDate
        Public clsCSDate_DateTo As clsCSDate = New clsCSDate

        ''Selektion Kasse
        Public clsSQLSelectDefinition_CashRegister As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Änderungsfeld
        Public Changed As Boolean = False

        'Clone Funktion
        Public Function Clone() As Object Implements System.ICloneable.Clone
            'Objekt neu erstellen
            Dim objNew As New clsSearchCashRegisterFilter

            'Einzelne Eigenschaften kopieren:
            objNew.PrintChoiceTransfer = PrintChoiceTransfer

            ' The range below is cloned whatever the value of QueryDate.
            objNew.QueryDate = QueryDate

            ' The bounds are cloned separately and never compared, so a reversed range is kept.
            objNew.clsCSDate_DateFrom = clsCSDate_DateFrom.Clone
            objNew.clsCSDate_DateTo = clsCSDate_DateTo.Clone

            'Kasse
            objNew.clsSQLSelectDefinition_CashRegister = clsSQLSelectDefinition_CashRegister.Clone

            objNew.Changed = Changed
            Return objNew
        End Function
    End Class

    ''' <summary>
    ''' Holds parameters rather than SQL selections. Every field is a value type (enum, Boolean,
    ''' Long, Decimal, Integer), so Clone is a plain field copy with no nested Clone calls.
    ''' </summary>
    Class clsSearchDunningLetter
        Implements ICloneable

        'Druckauswahlübertragung
        Public PrintChoiceTransfer As Boolean = False

        'Dunning Letter Type
        Public DunningLetter As enumDocumentBillStatus = enumDocumentBillStatus.None

        ''' <summary>
        ''' An independent switch, with no tie to the DunningLetter enum value above it.
        ''' </summary>
        Public NoticeDunningStatus As Boolean = False

        'Fällig Tage zur Überschreitung
        Public TermExceededDays As Long = 0

        'Buchhaltung Größer (=) als
        Public VoucherAccountingGreaterLike As Decimal = Nothing

        'Mahngebühr Verrechnen
        Public AddDunningCosts As Boolean = False

        'Mahngebühr (Eigentlich kundeneigenschaft)
        Public DunningCharge As Decimal = Nothing

        'Abstand zwischen Mahnung 1 und 2
        Public DunningDistance1to2 As Integer = 7

        'Abstand zwischen Mahnung 2 und 3
        Public DunningDistance2to3 As Integer = 7

        'Änderungsfeld
        Public Changed As Boolean = False

        'Clone Funktion
        Public Function Clone() As Object Implements System.ICloneable.Clone
            'Objekt neu erstellen
            Dim objNew As New clsSearchDunningLetter

            objNew.PrintChoiceTransfer = PrintChoiceTransfer

            objNew.DunningLetter = DunningLetter

            objNew.NoticeDunningStatus = NoticeDunningStatus

            ' The class enforces no range, so zero or negative day counts are stored and copied
            ' unchanged.
            objNew.TermExceededDays = TermExceededDays

            'Buchhaltung Größer (=) als
            objNew.VoucherAccountingGreaterLike = VoucherAccountingGreaterLike

            ' AddDunningCosts and DunningCharge are separate. The charge, 0 by default because
            ' Nothing for a Decimal is 0, is kept whether or not the switch is on.
            objNew.AddDunningCosts = AddDunningCosts

            'Mahngebühr (Eigentlich kundeneigenschaft)
            objNew.DunningCharge = DunningCharge

            'Abstand zwischen Mahnung 1 und 2
            objNew.DunningDistance1to2 = DunningDistance1to2

            'Abstand zwischen Mahnung 2 und 3
            objNew.DunningDistance2to3 = DunningDistance2to3

            ' A new instance starts with both dunning distances at 7 and every other field at its
            ' zero, False or None default. Clone overwrites all of them, so the copy has 7 only if
            ' the source does.
            objNew.Changed = Changed
            Return objNew
        End Function
    End Class

    'Rechercheklasse für Provisionsabrechnung
    Class clsSearchProvisionFilter
        Implements ICloneable

        '' Druck Auswahlübertragung
        Public PrintChoiceTransfer As Boolean = False

        '' Belegdatum
        Public QueryDocumentDate As Boolean = False

        '' Belegdatum
        Public clsCSDate_DocumentDateFrom As clsCSDate = New clsCSDate
        Public clsCSDate_DocumentDateTo As clsCSDate = New clsCSDate

        ''' <summary>
        ''' Shares the booking filter's dates and numbers, but adds document source and type
        ''' selections instead of the payment flags and note selection, and builds SQL fragments
        ''' from four of them.
        ''' </summary>
        Public DocumentNumber As String = ""
        Public ProcessNumber As String = ""

        '' Kundenbelegdatum
        Public QueryDocumentDateCustomer As Boolean = False

        '' Kundenbelegdatum
        Public clsCSDate_DocumentDateCustomerFrom As clsCSDate = New clsCSDate
        Public clsCSDate_DocumentDateCustomerTo As clsCSDate = New clsCSDate

        Public DocumentNumberCustomer As String = ""

        ' Selektionen 
        ''Selektion Belegart
        Public clsSQLSelectDefinition_DocumentSource As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Dokumenten Type
        Public clsSQLSelectDefinition_DocumentType As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Lieferant
        Public clsSQLSelectDefinition_Distributor As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Selektion Vertreter
        Public clsSQLSelectDefinition_Agent As clsSQLSelectDefinition = New clsSQLSelectDefinition

        ''Änderungsfeld
        Public Changed As Boolean = False

        Public ReadOnly Property DocumentSource_SQLSearch() As String
            Get
                ' Same column and alias as clsSearchSalesVolumeFilter.DocumentSource_SQLSearch.
                ' The two copies have to be kept in step by hand.
                Return getSQLSearchBoxSelectString("Bel.Bel_GrundBelegArt", clsSQLSelectDefinition_DocumentSource.Select, clsSQLSelectDefinition_DocumentSource.Negative, clsSQLSelectDefinition_DocumentSource.SelectedBlock)
            End Get
        End Property


        Public ReadOnly Property DocumentType_SQLSearch() As String
            Get
                ' Like the other properties, this is recomputed on each read from the current
                ' selection values.
                Return getSQLSearchBoxSelectString("Bel.Bel_BelegArt", clsSQLSelectDefinition_DocumentType.Select, clsSQLSelectDefinition_DocumentType.Negative, clsSQLSelectDefinition_DocumentType.SelectedBlock)
            End Get
        End Property


        Public ReadOnly Property Distributor_SQLSearch() As String
            Get
                ' Same column and alias as the Distributor property of the sales volume filter.
                Return getSQLSearchBoxSelectString("SubHptLf.SubHptLf_HptIdKey", clsSQLSelectDefinition_Distributor.Select, clsSQLSelectDefinition_Distributor.Negative, clsSQLSelectDefinition_Distributor.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property Agent_SQLSearch() As String
            Get
                ' Same column and alias as the Agent property of the sales volume filter.
                Return getSQLSearchBoxSelectString("SubHptVt.SubHptVt_HptIdKey", clsSQLSelectDefinition_Agent.Select, clsSQLSelectDefinition_Agent.Negative, clsSQLSelectDefinition_Agent.SelectedBlock)
            End Get
        End Property

        'Clone Funktion
        Public Function Clone() As Object Implements System.ICloneable.Clone
            'Objekt neu erstellen
            Dim objNew As New clsSearchProvisionFilter

            'Einzelne Eigenschaften kopieren:
            objNew.PrintChoiceTransfer = PrintChoiceTransfer

            ' Copies every field declared in this class, cloning the four dates and four
            ' selections.
            objNew.QueryDocumentDate = QueryDocumentDate

            objNew.clsCSDate_DocumentDateFrom = clsCSDate_DocumentDateFrom.Clone
            objNew.clsCSDate_DocumentDateTo = clsCSDate_DocumentDateTo.Clone

            objNew.DocumentNumber = DocumentNumber
            objNew.ProcessNumber = ProcessNumber

            objNew.QueryDocumentDateCustomer = QueryDocumentDateCustomer

            objNew.clsCSDate_DocumentDateCustomerFrom = clsCSDate_DocumentDateCustomerFrom.Clone
            objNew.clsCSDate_DocumentDateCustomerTo = clsCSDate_DocumentDateCustomerTo.Clone

            objNew.DocumentNumberCustomer = DocumentNumberCustomer

            ' Each selection must not be Nothing here, or the Clone call throws.
            objNew.clsSQLSelectDefinition_DocumentSource = clsSQLSelectDefinition_DocumentSource.Clone
            objNew.clsSQLSelectDefinition_DocumentType = clsSQLSelectDefinition_DocumentType.Clone
            objNew.clsSQLSelectDefinition_Distributor = clsSQLSelectDefinition_Distributor.Clone
            objNew.clsSQLSelectDefinition_Agent = clsSQLSelectDefinition_Agent.Clone

            ' Carries the edit state over to the copy.
            objNew.Changed = Changed
            Return objNew
        End Function

    End Class


End Class
