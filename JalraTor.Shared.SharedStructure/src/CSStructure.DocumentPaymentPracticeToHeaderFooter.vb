' Defines the in-memory records that hang off a document inside CSStructure: payment practice, EDI
' data, delivery condition, dispatch, cost allocation, season, object, project, agent,
' distributor, association, note, address, container, header/footer text, dunning data and
' clarification-case summaries. Most of these classes pair public fields with a Clone that copies
' values one by one and clones nested objects, plus dbTableName and dbPrimaryFieldName properties
' that tie the record to a table and key column. The payment-practice part also builds SQL
' fragments: a prefixed column list and a chain of LEFT JOINs. The clarification-case classes turn
' their fields into a readable German status text. Clone copies fields by hand, so a new field
' must also be added to its class's Clone or copies will silently keep the default.
Imports JalraTor.Common
Imports JalraTor.CSEnumeration
Imports JalraTor.NumberConversion
Imports Newtonsoft


Partial Public Class CSStructure

    Partial Public Class clsDocumentPaymentPractice
        Implements ICloneable

        ''' <summary>
        ''' Builds the SELECT column list for one payment-practice row of a document, using the
        ''' table alias given in prefix. Every column is aliased to its own prefixed name, so the
        ''' result set exposes keys such as "P.BelZArt_Sk1" rather than bare column names. This
        ''' keeps columns apart when several aliased tables are read in one query.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStringBuilder = New Text.StringBuilder

            ' With prefix "P" this appends "P.BelZArt_IdKey AS [P.BelZArt_IdKey], ". The prefix is
            ' concatenated as is, so it must already be a valid SQL alias that contains no "]".
            tmpStringBuilder.Append(prefix & ".BelZArt_IdKey AS [" & prefix & ".BelZArt_IdKey], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_BelIdKey AS [" & prefix & ".BelZArt_BelIdKey], ")

            tmpStringBuilder.Append(prefix & ".BelZArt_ZArtIdKey AS [" & prefix & ".BelZArt_ZArtIdKey], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_ZArtArt AS [" & prefix & ".BelZArt_ZArtArt], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_ZArtZahlungsArt AS [" & prefix & ".BelZArt_ZArtZahlungsArt], ")

            tmpStringBuilder.Append(prefix & ".BelZArt_DTA AS [" & prefix & ".BelZArt_DTA], ")

            ' The discount columns come in pairs (period, value): first, second, then the overall
            ' pair.
            tmpStringBuilder.Append(prefix & ".BelZArt_SkFrist1 AS [" & prefix & ".BelZArt_SkFrist1], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_Sk1 AS [" & prefix & ".BelZArt_Sk1], ")

            tmpStringBuilder.Append(prefix & ".BelZArt_SkFrist2 AS [" & prefix & ".BelZArt_SkFrist2], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_Sk2 AS [" & prefix & ".BelZArt_Sk2], ")

            tmpStringBuilder.Append(prefix & ".BelZArt_SkFristGes AS [" & prefix & ".BelZArt_SkFristGes], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_SkGes AS [" & prefix & ".BelZArt_SkGes], ")

            tmpStringBuilder.Append(prefix & ".BelZArt_KopfText AS [" & prefix & ".BelZArt_KopfText], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_FussText AS [" & prefix & ".BelZArt_FussText], ")

            tmpStringBuilder.Append(prefix & ".BelZArt_Teilzahlungen AS [" & prefix & ".BelZArt_Teilzahlungen], ")

            ' Cash-on-delivery fee columns: net, gross and gross as entered, followed by the
            ' shipping-cost flag.
            tmpStringBuilder.Append(prefix & ".BelZArt_NNGebuehr AS [" & prefix & ".BelZArt_NNGebuehr], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_NNGebuehrBrutto AS [" & prefix & ".BelZArt_NNGebuehrBrutto], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_NNGebuehrBruttoEingabe AS [" & prefix & ".BelZArt_NNGebuehrBruttoEingabe], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_KeineVersandkosten AS [" & prefix & ".BelZArt_KeineVersandkosten], ")

            tmpStringBuilder.Append(prefix & ".BelZArt_ValutaDatum AS [" & prefix & ".BelZArt_ValutaDatum], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_ValutaTage AS [" & prefix & ".BelZArt_ValutaTage], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_BuchungAb AS [" & prefix & ".BelZArt_BuchungAb], ")

            ' Bank columns are read from the document's payment-practice row itself, not from a
            ' joined bank table.
            tmpStringBuilder.Append(prefix & ".BelZArt_BnkIdKey AS [" & prefix & ".BelZArt_BnkIdKey], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_BnkBezeichnung AS [" & prefix & ".BelZArt_BnkBezeichnung], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_BnkOrt AS [" & prefix & ".BelZArt_BnkOrt], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_BnkBLZ AS [" & prefix & ".BelZArt_BnkBLZ], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_BnkKontoInhaber AS [" & prefix & ".BelZArt_BnkKontoInhaber], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_BnkKontoNr AS [" & prefix & ".BelZArt_BnkKontoNr], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_BnkSwiftCode AS [" & prefix & ".BelZArt_BnkSwiftCode], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_BnkIbanNr AS [" & prefix & ".BelZArt_BnkIbanNr], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_BnkBicCode AS [" & prefix & ".BelZArt_BnkBicCode], ")

            tmpStringBuilder.Append(prefix & ".BelZArt_FreigegebenDatum AS [" & prefix & ".BelZArt_FreigegebenDatum], ")
            tmpStringBuilder.Append(prefix & ".BelZArt_Freigegeben_HptIdKey AS [" & prefix & ".BelZArt_Freigegeben_HptIdKey], ")

            ' Every appended entry, including the last, ends in ", ", so the caller must follow
            ' this text with more columns or trim the trailing comma before FROM.
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Combines this table's columns with the payment-practice master columns and, when
        ''' getSaveInfo is True, the save-info columns for the same prefix. The result is meant to
        ''' pair with getSqlBlockJoinString or getSqlBlockCompleteJoinString, called with the same
        ''' prefix and getSaveInfo values, so every selected alias is also joined.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder = New Text.StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            ' The master columns always use the fixed alias "ZArt", the same alias
            ' getSqlBlockJoinString joins under. A single query can therefore hold only one such
            ' block; a second block with another prefix would join "ZArt" twice and the SQL would
            ' fail on the duplicate alias.
            tmpStringBuilder.Append(CSStructure.clsPaymentPractice.getSqlFieldsString("ZArt"))
            ' When getSaveInfo is False, an empty string is appended and the output is just the
            ' two column lists.
            tmpStringBuilder.Append(If(getSaveInfo = True, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Builds the full join chain starting from a source key column, for example
        ''' tmpSourceIdField "B.Bel_IdKey". It first left-joins D_BelegZahlungArt under prefix on
        ''' that key, then adds the master and optional save-info joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder = New Text.StringBuilder

            ' The LoeschDat IS NULL test sits in the ON clause rather than WHERE. Source rows
            ' without a live payment-practice row are still returned, with NULL columns. If
            ' several live rows match one source key, the source row is repeated once for each.
            tmpStringBuilder.Append("LEFT JOIN D_BelegZahlungArt AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".BelZArt_BelIdKey AND " & prefix & ".LoeschDat IS NULL ")
            ' This must come after the D_BelegZahlungArt join, because the appended fragment
            ' refers to prefix.BelZArt_ZArtIdKey and the prefix-based user aliases.
            tmpStringBuilder.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Appends only the joins that depend on an already-joined prefix table: the master table
        ''' under alias "ZArt" and, optionally, two A_Haupt joins. Use it alone when the query
        ''' already contains D_BelegZahlungArt under prefix.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder = New Text.StringBuilder

            ' Deleted master rows are excluded in the ON clause, so a reference to one yields NULL
            ' ZArt columns instead of removing the row.
            tmpStringBuilder.Append("LEFT JOIN A_ZahlungArt AS " & "ZArt" & "  ON " & prefix & ".BelZArt_ZArtIdKey = " & "ZArt" & ".ZArt_IdKey AND " & "ZArt" & ".LoeschDat IS NULL ")

            ' With prefix "P" this adds aliases "PNeu" and "PAe", joined through NeuHptUserIdKey
            ' and AeHptUserIdKey. Each fragment ends in a space so the pieces concatenate into
            ' valid SQL.
            tmpStringBuilder.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                                                           "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL " &
                                                           "", ""))

            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Declared without an As clause, so the property is typed Object in Visual Basic; callers
        ''' receive the table name as an Object holding a String. The same holds for every
        ''' dbTableName and dbPrimaryFieldName in these classes.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "D_BelegZahlungArt"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelZArt_IdKey"
            End Get
        End Property

    End Class


    ''' <summary>
    ''' EDI data for one document: order, transport and delivery type enums, reference numbers and
    ''' up to seven contact strings. The record is keyed back to its document by DocumentIdKey.
    ''' </summary>
    Public Class clsDocumentEDI
        Implements ICloneable

        ''' <summary>
        ''' Strings and enums are copied directly, since strings are immutable and enums are values.
        ''' Only clsSaveInfo is duplicated through its own Clone.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsEDI As New clsDocumentEDI
            tmpNewClsEDI.IdKey = Me.IdKey
            tmpNewClsEDI.DocumentIdKey = Me.DocumentIdKey
            tmpNewClsEDI.enumEDIOrderType = Me.enumEDIOrderType
            tmpNewClsEDI.RefNumber_CentralisedBuying = Me.RefNumber_CentralisedBuying
            tmpNewClsEDI.RefNumber_StoreNumber = Me.RefNumber_StoreNumber
            tmpNewClsEDI.enumEDITransportType = Me.enumEDITransportType
            tmpNewClsEDI.DataTransferNumber = Me.DataTransferNumber
            tmpNewClsEDI.enumDeliveryType = Me.enumDeliveryType
            tmpNewClsEDI.DistanceOrderInfo = Me.DistanceOrderInfo
            tmpNewClsEDI.EDIContact1 = Me.EDIContact1
            tmpNewClsEDI.EDIContact2 = Me.EDIContact2
            tmpNewClsEDI.EDIContact3 = Me.EDIContact3
            tmpNewClsEDI.EDIContact4 = Me.EDIContact4
            tmpNewClsEDI.EDIContact5 = Me.EDIContact5
            tmpNewClsEDI.EDIContact6 = Me.EDIContact6
            tmpNewClsEDI.EDIContact7 = Me.EDIContact7


            ' A missing save info stays Nothing in the copy instead of causing a call on Nothing.
            ' All classes here that hold clsSaveInfo repeat this guard.
            tmpNewClsEDI.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)

            Return tmpNewClsEDI
        End Function

        ''' <summary>
        ''' -1 in both keys is the starting value before any key is assigned.
        ''' </summary>
        Public IdKey As Long = -1
        Public DocumentIdKey As Long = -1
        Public enumEDIOrderType As enumEDIOrderType = enumEDIOrderType.None
        Public RefNumber_CentralisedBuying As String = ""
        Public RefNumber_StoreNumber As String = ""
        Public enumEDITransportType As enumEDITransportType = enumEDITransportType.None
        Public DataTransferNumber As String = ""
        Public enumDeliveryType As enumDeliveryType = enumDeliveryType.None
        Public DistanceOrderInfo As String = ""
        Public EDIContact1 As String = ""
        Public EDIContact2 As String = ""
        Public EDIContact3 As String = ""
        Public EDIContact4 As String = ""
        Public EDIContact5 As String = ""
        Public EDIContact6 As String = ""
        Public EDIContact7 As String = ""

        ''' <summary>
        ''' No initializer, so a new instance has clsSaveInfo = Nothing until it is filled; the
        ''' Clone methods rely on the Nothing check for this case.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        Public ReadOnly Property dbTableName
            Get
                Return "D_BelegEDI"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelEDI_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Wraps one delivery condition for a document, with its own key and save info.
    ''' </summary>
    Public Class clsDocumentDeliveryCondition
        Implements ICloneable

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsDeliveryCondition As New clsDocumentDeliveryCondition
            tmpNewClsDeliveryCondition.IdKey = Me.IdKey
            ' Clone calls clsDeliveryCondition.Clone without a Nothing check. The field
            ' initializer supplies an instance, but assigning Nothing to it makes Clone throw
            ' NullReferenceException. The nested-object clones in the classes below follow the
            ' same rule.
            tmpNewClsDeliveryCondition.clsDeliveryCondition = CType(Me.clsDeliveryCondition.Clone(), clsDeliveryCondition)
            tmpNewClsDeliveryCondition.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return tmpNewClsDeliveryCondition
        End Function

        Public IdKey As Long = -1
        Public clsDeliveryCondition As New clsDeliveryCondition
        Public clsSaveInfo As clsSaveInfo

        Public ReadOnly Property dbTableName
            Get
                Return "D_BelegLieferArt"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelLfArt_IdKey"
            End Get
        End Property


    End Class

    ''' <summary>
    ''' Dispatch data for a document: the dispatch master record plus free text, a shipping date and
    ''' a charge number.
    ''' </summary>
    Public Class clsDocumentDispatch
        Implements ICloneable

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsDispatch As New clsDocumentDispatch
            tmpNewClsDispatch.IdKey = Me.IdKey
            tmpNewClsDispatch.clsDispatch = CType(Me.clsDispatch.Clone(), clsDispatch)
            tmpNewClsDispatch.DispatchInfo = Me.DispatchInfo
            ' ShippingDate is assigned to the copy directly, not through clsCSDate.Clone as
            ' clsDocumentDunningInfo does with its dates.
            tmpNewClsDispatch.ShippingDate = Me.ShippingDate
            tmpNewClsDispatch.ChargeNumber = Me.ChargeNumber
            tmpNewClsDispatch.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)

            Return tmpNewClsDispatch
        End Function

        Public IdKey As Long = -1
        Public clsDispatch As New clsDispatch
        Public DispatchInfo As String = ""
        Public ShippingDate As New clsCSDate
        Public ChargeNumber As String = ""
        Public clsSaveInfo As clsSaveInfo

        Public ReadOnly Property dbTableName
            Get
                Return "D_BelegVersandArt"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelVsArt_IdKey"
            End Get
        End Property


    End Class

    ''' <summary>
    ''' Links a cost allocation record to a document through DocumentIdKey.
    ''' </summary>
    Public Class clsDocumentCostAllocation
        Implements ICloneable

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsCostAllocation As New clsDocumentCostAllocation
            tmpNewClsCostAllocation.IdKey = Me.IdKey
            tmpNewClsCostAllocation.DocumentIdKey = Me.DocumentIdKey
            tmpNewClsCostAllocation.clsCostAllocation = CType(Me.clsCostAllocation.Clone, clsCostAllocation)
            tmpNewClsCostAllocation.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return tmpNewClsCostAllocation
        End Function

        ''' <summary>
        ''' Unlike the other classes here, IdKey and DocumentIdKey have no initializer and so start
        ''' at 0, not -1.
        ''' </summary>
        Public IdKey As Long
        Public DocumentIdKey As Long
        Public clsCostAllocation As New clsCostAllocation
        Public clsSaveInfo As clsSaveInfo

        Public ReadOnly Property dbTableName
            Get
                Return "D_BelegRechnungsumlagen"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelRgUm_IdKey"
            End Get
        End Property

    End Class


    ''' <summary>
    ''' Assigns a season to a document together with a year.
    ''' </summary>
    Public Class clsDocumentSaison
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsSaison As New clsSaison
        ''' <summary>
        ''' The year is kept as free text; nothing here checks its format.
        ''' </summary>
        Public Year As String = ""
        Public clsSaveInfo As clsSaveInfo


        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsSaison As New clsDocumentSaison
            tmpNewClsSaison.IdKey = Me.IdKey
            tmpNewClsSaison.clsSaison = CType(Me.clsSaison.Clone(), clsSaison)
            tmpNewClsSaison.Year = Me.Year
            tmpNewClsSaison.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)

            Return tmpNewClsSaison
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "F_SubSaison"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "SubSaison_IdKey"
            End Get
        End Property


    End Class

    ''' <summary>
    ''' Links a main record to a document as an object, with info text and an end flag.
    ''' </summary>
    Public Class clsDocumentObject
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsMain As New clsMain
        Public ObjectInfo As String = ""
        ''' <summary>
        ''' The end flag starts False and Clone copies it unchanged.
        ''' </summary>
        Public ObjectEnd As Boolean = False
        Public clsSaveInfo As clsSaveInfo


        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsObject As New clsDocumentObject
            tmpNewClsObject.IdKey = Me.IdKey
            tmpNewClsObject.clsMain = CType(Me.clsMain.Clone(), clsMain)
            tmpNewClsObject.ObjectInfo = Me.ObjectInfo
            tmpNewClsObject.ObjectEnd = Me.ObjectEnd
            tmpNewClsObject.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)

            Return tmpNewClsObject
        End Function


        Public ReadOnly Property dbTableName
            Get
                Return "F_SubObjekt"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "SubObj_IdKey"
            End Get
        End Property


    End Class

    ''' <summary>
    ''' Links a project to a document with info text.
    ''' </summary>
    Public Class clsDocumentProject
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsProject As New clsProject
        Public ProjectInfo As String = ""
        Public clsSaveInfo As clsSaveInfo


        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsProject As New clsDocumentProject
            tmpNewClsProject.IdKey = Me.IdKey
            tmpNewClsProject.clsProject = CType(Me.clsProject.Clone(), clsProject)
            tmpNewClsProject.ProjectInfo = Me.ProjectInfo
            tmpNewClsProject.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return tmpNewClsProject
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "F_SubProjekt"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "SubProj_IdKey"
            End Get
        End Property


    End Class

    ''' <summary>
    ''' Links an agent main record to a document; Order holds a position that Clone copies
    ''' unchanged, and nothing here sorts by it.
    ''' </summary>
    Public Class clsDocumentAgent
        Implements ICloneable

        Public IdKey As Long = -1
        Public Order As Long = 0
        Public clsMain As New clsMain
        Public clsSaveInfo As clsSaveInfo


        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsAgent As New clsDocumentAgent
            tmpNewClsAgent.IdKey = Me.IdKey
            tmpNewClsAgent.Order = Me.Order
            tmpNewClsAgent.clsMain = CType(Me.clsMain.Clone, clsMain)
            tmpNewClsAgent.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return tmpNewClsAgent
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "F_SubHauptVertreter"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "SubHptVt_IdKey"
            End Get
        End Property


    End Class

    ''' <summary>
    ''' Links a distributor main record to a document.
    ''' </summary>
    Public Class clsDocumentDistributor
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsMain As New clsMain
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsDistributor As New clsDocumentDistributor
            tmpNewClsDistributor.IdKey = Me.IdKey
            tmpNewClsDistributor.clsMain = CType(Me.clsMain.Clone, clsMain)
            tmpNewClsDistributor.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return tmpNewClsDistributor
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "F_SubHauptLieferant"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "SubHptLf_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Links an association main record to a document.
    ''' </summary>
    Public Class clsDocumentAssociation
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsMain As New clsMain
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsAssociation As New clsDocumentAssociation
            tmpNewClsAssociation.IdKey = Me.IdKey
            tmpNewClsAssociation.clsMain = CType(Me.clsMain.Clone, clsMain)
            tmpNewClsAssociation.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return tmpNewClsAssociation
        End Function


        Public ReadOnly Property dbTableName
            Get
                Return "F_SubHauptVerband"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "SubHptVb_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Links a note to a document, with its own key and save info.
    ''' </summary>
    Public Class clsDocumentDocumentNote
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsDocumentnote As New clsDocumentNote
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsDocumentNote As New clsDocumentDocumentNote
            tmpNewClsDocumentNote.IdKey = Me.IdKey
            tmpNewClsDocumentNote.clsDocumentnote = CType(Me.clsDocumentnote.Clone(), clsDocumentNote)
            tmpNewClsDocumentNote.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return tmpNewClsDocumentNote
        End Function


        Public ReadOnly Property dbTableName
            Get
                Return "D_BelegBelegMerkmal"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelMrk_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds a document's copy of an address record, cloned in full so edits to the copy do not
    ''' reach the source object.
    ''' </summary>
    Public Class clsDocumentAddress
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsMainAddress As New clsMainAddress
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsAddress As New clsDocumentAddress
            tmpNewClsAddress.IdKey = Me.IdKey
            tmpNewClsAddress.clsMainAddress = CType(Me.clsMainAddress.Clone, clsMainAddress)
            tmpNewClsAddress.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return tmpNewClsAddress
        End Function


        Public ReadOnly Property dbTableName
            Get
                Return "D_BelegAdresse"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelAdr_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Links a container to a document with info text.
    ''' </summary>
    Public Class clsDocumentContainer
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsContainer As New clsContainer
        Public ContainerInfo As String = ""
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsContainer As New clsDocumentContainer
            tmpNewClsContainer.IdKey = Me.IdKey
            tmpNewClsContainer.clsContainer = CType(Me.clsContainer.Clone(), clsContainer)
            tmpNewClsContainer.ContainerInfo = Me.ContainerInfo
            tmpNewClsContainer.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return tmpNewClsContainer
        End Function


        Public ReadOnly Property dbTableName
            Get
                Return "D_BelegContainer"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelCont_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Summary of open documents and those among them in clarification. CountAllDocuments is set by
    ''' the caller; nothing here derives it from AllDocumentIdKeys.
    ''' </summary>
    Public Class clsMainClarificationCase

        Public CountAllDocuments As Long = 0
        Public AllDocumentIdKeys As Long() = Nothing
        Public clsMainClarificationCaseInfo As clsMainClarificationCaseInfo() = Nothing

        ''' <summary>
        ''' Builds a multi-line German text: two count lines, then one detail line per clarification
        ''' entry, each line ending in vbCrLf.
        ''' </summary>
        Public ReadOnly Property Info As String
            Get
                Dim tmpInfo = ""
                tmpInfo += "Offene Belege: " & CountAllDocuments.ToString & vbCrLf
                ' A Nothing array counts as 0. Example: CountAllDocuments 5 and two entries give
                ' the lines "Offene Belege: 5" and "Offene Belege in Klärung: 2".
                tmpInfo += "Offene Belege in Klärung: " & If(clsMainClarificationCaseInfo Is Nothing, 0, clsMainClarificationCaseInfo.Count) & vbCrLf
                ' The blank separator line and the detail lines appear only when the array exists.
                ' An empty, non-Nothing array still adds the blank line.
                If clsMainClarificationCaseInfo IsNot Nothing Then
                    tmpInfo += vbCrLf
                    For Each tmpMainClarificationCaseInfo In clsMainClarificationCaseInfo
                        ' Each detail line shows document date, document number, clarification
                        ' date and info text, in that order, separated by dashes.
                        tmpInfo += "Rg.-Datum: " & tmpMainClarificationCaseInfo.clsCSDate_DocumentDate.ToCSDateString & _
                                   "     -     " & "Rg.-Nr.: " & tmpMainClarificationCaseInfo.DocumentNumber & _
                                   "   -   " & "Klärungsfall vom: " & tmpMainClarificationCaseInfo.clsCSDate.ToCSDateString & _
                                   "   -   " & "Info: " & tmpMainClarificationCaseInfo.Info & vbCrLf
                    Next
                End If
                Return tmpInfo
            End Get
        End Property

    End Class

    ''' <summary>
    ''' One row of the clarification summary. clsCSDate_DocumentDate is shown as the document date
    ''' and clsCSDate as the clarification date.
    ''' </summary>
    Public Class clsMainClarificationCaseInfo

        Public DocumentIdKey As Long = 0
        Public clsCSDate_DocumentDate As New clsCSDate
        Public DocumentNumber As String = ""
        Public clsCSDate As New clsCSDate
        Public Info As String = ""

    End Class

    Public Class clsDocumentDunningInfo
        Implements ICloneable

        ''' <summary>
        ''' Numeric codes for the cashing reason; the values are stored and copied as set, with None
        ''' = 0 as the default.
        ''' </summary>
        Enum enumCashingGround
            None = 0
            Insolvency = 1
            NotPayer = 2
            GetBack = 3
        End Enum

        ''' <summary>
        ''' Dunning, clarification, adjustment and cashing data for one document, mapped to the
        ''' C_Beleg table rather than a child table.
        ''' </summary>
        Public IdKey As Long = -1
        Public clsCSDate_ClarificationCaseMem As New clsCSDate
        Public clsCSDate_ClarificationCase As New clsCSDate
        Public ClarificationCaseInfo As String = ""
        Public clsMain_ClarificationCaseUser As New clsMain
        Public clsCSDate_DunningDate0 As New clsCSDate
        Public DunningCosts0 As Decimal = 0
        Public clsCSDate_DunningDate1 As New clsCSDate
        Public DunningCosts1 As Decimal = 0
        Public clsCSDate_DunningDate2 As New clsCSDate
        Public DunningCosts2 As Decimal = 0
        Public clsCSDate_DunningDate3 As New clsCSDate
        Public DunningCosts3 As Decimal = 0
        Public clsCSDate_AdvocatDate As New clsCSDate
        Public AdvocatCosts As Decimal = 0
        Public clsCSDate_SectionDate As New clsCSDate
        Public clsCSDate_AdjustDate As New clsCSDate
        Public AdjustSum As Decimal = 0
        Public AdjustInfo As String = ""
        Public clsCSDate_ConsiderationReductionDate As New clsCSDate
        Public ConsiderationReductionSum As Decimal = 0
        Public ConsiderationReductionInfo As String = ""
        ''' <summary>
        ''' ToDun starts True, so a new instance counts as one to dun until it is set otherwise.
        ''' </summary>
        Public ToDun As Boolean = True
        Public ToDunInfo As String = ""
        Public clsCSDate_Cashing As New clsCSDate
        Public CashingInfo As String = ""
        Public CashingGround As enumCashingGround = enumCashingGround.None
        Public clsCSDate_InstallmentPayer As New clsCSDate
        Public InstallmentPayerInfo As String = ""

        ''' <summary>
        ''' Deep copy: every clsCSDate and the clarification user are cloned, so changing a date on
        ''' the copy leaves the original untouched. Decimals, strings, booleans and the enum are
        ''' copied directly.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newDI As New clsDocumentDunningInfo
            newDI.IdKey = Me.IdKey
            newDI.clsCSDate_ClarificationCaseMem = CType(Me.clsCSDate_ClarificationCaseMem.Clone(), clsCSDate)
            newDI.clsCSDate_ClarificationCase = CType(Me.clsCSDate_ClarificationCase.Clone(), clsCSDate)
            newDI.ClarificationCaseInfo = Me.ClarificationCaseInfo
            newDI.clsMain_ClarificationCaseUser = CType(Me.clsMain_ClarificationCaseUser.Clone(), clsMain)
            newDI.clsCSDate_DunningDate0 = CType(Me.clsCSDate_DunningDate0.Clone(), clsCSDate)
            newDI.DunningCosts0 = Me.DunningCosts0
            newDI.clsCSDate_DunningDate1 = CType(Me.clsCSDate_DunningDate1.Clone(), clsCSDate)
            newDI.DunningCosts1 = Me.DunningCosts1
            newDI.clsCSDate_DunningDate2 = CType(Me.clsCSDate_DunningDate2.Clone(), clsCSDate)
            newDI.DunningCosts2 = Me.DunningCosts2
            newDI.clsCSDate_DunningDate3 = CType(Me.clsCSDate_DunningDate3.Clone(), clsCSDate)
            newDI.DunningCosts3 = Me.DunningCosts3
            newDI.clsCSDate_AdvocatDate = CType(Me.clsCSDate_AdvocatDate.Clone(), clsCSDate)
            newDI.AdvocatCosts = Me.AdvocatCosts
            newDI.clsCSDate_SectionDate = CType(Me.clsCSDate_SectionDate.Clone(), clsCSDate)
            newDI.clsCSDate_AdjustDate = CType(Me.clsCSDate_AdjustDate.Clone(), clsCSDate)
            newDI.AdjustSum = Me.AdjustSum
            newDI.AdjustInfo = Me.AdjustInfo
            newDI.clsCSDate_ConsiderationReductionDate = CType(Me.clsCSDate_ConsiderationReductionDate.Clone(), clsCSDate)
            newDI.ConsiderationReductionSum = Me.ConsiderationReductionSum
            newDI.ConsiderationReductionInfo = Me.ConsiderationReductionInfo
            newDI.ToDun = Me.ToDun
            newDI.ToDunInfo = Me.ToDunInfo
            newDI.clsCSDate_Cashing = CType(Me.clsCSDate_Cashing.Clone(), clsCSDate)
            newDI.CashingInfo = Me.CashingInfo
            newDI.CashingGround = Me.CashingGround
            newDI.clsCSDate_InstallmentPayer = CType(Me.clsCSDate_InstallmentPayer.Clone(), clsCSDate)
            newDI.InstallmentPayerInfo = Me.InstallmentPayerInfo
            Return newDI
        End Function

        ''' <summary>
        ''' Counts how many of eight stage dates hold a value: four dunning dates, the lawyer date,
        ''' the section date, the adjustment date and the cashing date. The clarification, reduction
        ''' and instalment dates are not counted. Example: dunning dates 0 and 1 plus the lawyer
        ''' date set give 3.
        ''' </summary>
        Public ReadOnly Property Count As Long
            Get
                Dim tmpCount As Long = 0
                If clsCSDate_DunningDate0.IsDateValue Then tmpCount += 1
                If clsCSDate_DunningDate1.IsDateValue Then tmpCount += 1
                If clsCSDate_DunningDate2.IsDateValue Then tmpCount += 1
                If clsCSDate_DunningDate3.IsDateValue Then tmpCount += 1
                If clsCSDate_AdvocatDate.IsDateValue Then tmpCount += 1
                If clsCSDate_SectionDate.IsDateValue Then tmpCount += 1
                If clsCSDate_AdjustDate.IsDateValue Then tmpCount += 1
                If clsCSDate_Cashing.IsDateValue Then tmpCount += 1
                Return tmpCount
            End Get
        End Property

        ''' <summary>
        ''' Maps to C_Beleg and Bel_IdKey rather than a table of its own, unlike the other classes
        ''' in this file.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_Beleg"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "Bel_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Header or footer text of a document, held both as RTF and as plain text, with the
    ''' boilerplate it was built from. Nothing here keeps rtfText and onlyText in step; whoever
    ''' writes one must update the other.
    ''' </summary>
    Public Class clsDocumentHeaderFooter
        Implements ICloneable

        Public IdKey As Long = -1
        Public rtfText As String = ""
        Public onlyText As String = ""
        Public clsBoilerPlate As New clsBoilerPlate
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Both text forms are copied as strings, and the boilerplate is cloned, so the copy does
        ''' not share it with the original.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNewClsHeaderFooter As New clsDocumentHeaderFooter
            tmpNewClsHeaderFooter.IdKey = Me.IdKey
            tmpNewClsHeaderFooter.rtfText = Me.rtfText
            tmpNewClsHeaderFooter.onlyText = Me.onlyText
            tmpNewClsHeaderFooter.clsBoilerPlate = CType(Me.clsBoilerPlate.Clone, clsBoilerPlate)
            tmpNewClsHeaderFooter.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return tmpNewClsHeaderFooter
        End Function


        Public ReadOnly Property dbTableName
            Get
                Return "D_BelegMemo"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelMemo_IdKey"
            End Get
        End Property

    End Class

    Partial Public Class clsDocumentIncomingPayments
        Implements ICloneable

        ''' <summary>
        ''' Starts as Nothing, like clsSaveInfo in the other classes in this file.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

    End Class

End Class
