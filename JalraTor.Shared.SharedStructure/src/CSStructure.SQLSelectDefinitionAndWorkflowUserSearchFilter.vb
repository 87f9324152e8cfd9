' Models saved search and statistic filters as small copyable objects whose SQL fragments are
' built on demand. Each criterion is a clsSQLSelectDefinition: a delimited block of selected keys
' plus its Select, Negative and Operator settings. The filter classes group several of these with
' boolean field-check flags. Their read-only SQLString properties hand a fixed column name and one
' definition's settings to getSQLSearchBoxSelectString or getSQLSearchBoxSubSelectString, so the
' text always reflects the current state. Each filter and selection Clone creates a new instance
' and clones every nested definition, so edits to a copy never reach the source.
Imports Newtonsoft.Json.Linq

Imports System.Drawing.Drawing2D

Partial Public Class CSStructure

    Partial Class clsSQLSelectDefinition
        Implements ICloneable

        ''' <summary>
        ''' Parses this definition's own SelectedBlock by delegating to the shared overload;
        ''' UnSelectedBlock is never parsed here. For example, with SelectedBlock "4;9" and T =
        ''' Long, the result is 4 then 9, in block order.
        ''' </summary>
        Public Function GetSelectedBlock(Of T)(Optional ByVal SplitChar As String = ";",
                                               Optional fncConvert As Func(Of String, T) = Nothing) As IEnumerable(Of T)
            Return GetSelectedBlock(Of T)(SelectedBlock, SplitChar, fncConvert)
        End Function

        ''' <summary>
        ''' The shared overload lets callers that hold only the raw block text parse it the same
        ''' way. SelectedBlock must not be Nothing, because Split is called on it directly and would
        ''' raise a NullReferenceException. An empty string yields an empty list.
        ''' </summary>
        Public Shared Function GetSelectedBlock(Of T)(SelectedBlock As String,
                                               Optional ByVal SplitChar As String = ";",
                                               Optional fncConvert As Func(Of String, T) = Nothing) As IEnumerable(Of T)
            ' The result is built fresh on each call, so a caller that changes the returned list
            ' does not affect SelectedBlock.
            Dim Result As New List(Of T)
            ' RemoveEmptyEntries drops the blanks left by doubled or trailing separators, so
            ' "3;;5;" gives "3" and "5". Entries are not trimmed: "3; 5" with T = String gives "3"
            ' and " 5". SplitChar is matched as a whole string, so a multi-character separator
            ' such as "||" also works.
            For Each pStr In SelectedBlock.Split(New String() {SplitChar}, StringSplitOptions.RemoveEmptyEntries)
                ' A supplied converter takes precedence over the built-in conversion and receives
                ' each raw, untrimmed entry. Pass one when an entry needs parsing that a plain
                ' type conversion cannot do.
                If fncConvert IsNot Nothing Then
                    Result.Add(fncConvert.Invoke(pStr))
                Else
                    ' CTypeDynamic applies the Visual Basic conversion rules for T at run time. An
                    ' entry that cannot be converted, such as "x" with T = Integer, throws and
                    ' ends the whole call. No partial list is returned.
                    Result.Add(CTypeDynamic(Of T)(pStr))
                End If
            Next
            Return Result
        End Function

        ''' <summary>
        ''' SelectedBlock holds the delimited key list that GetSelectedBlock parses. It is also what
        ''' every SQLString property below passes on as the criterion values.
        ''' </summary>
        Public Property SelectedBlock As String
            Get
                Return Me._SelectedBlock
            End Get
            Set(ByVal value As String)
                ' Stored exactly as given, without validation or normalisation, so separators and
                ' spaces survive unchanged into parsing and SQL building.
                Me._SelectedBlock = value
            End Set
        End Property

        ''' <summary>
        ''' UnSelectedBlock takes part in Clone and Equals, but none of the SQLString properties in
        ''' this file passes it to a helper.
        ''' </summary>
        Public Property UnSelectedBlock As String
            Get
                Return Me._UnSelectedBlock
            End Get
            Set(ByVal value As String)
                Me._UnSelectedBlock = value
            End Set
        End Property

        ''' <summary>
        ''' Copies the same five members that Equals compares, so a fresh clone always equals its
        ''' source. The two block strings are immutable, so sharing them between source and copy is
        ''' harmless.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsSQLSelectDefinition With {
                .Select = Me.Select,
                .Negative = Me.Negative,
                .Operator = Me.Operator,
                .SelectedBlock = Me.SelectedBlock,
                .UnSelectedBlock = Me.UnSelectedBlock
            }
        End Function

        ''' <summary>
        ''' Equality is member-wise over Negative, Operator, Select, SelectedBlock and
        ''' UnSelectedBlock. An argument that is Nothing or of another type is handed to the base
        ''' implementation instead.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            ' The flag starts True and any differing member clears it. All five checks run even
            ' after a mismatch, so their order never changes the outcome.
            Dim result As Boolean = True
            If obj IsNot Nothing AndAlso TypeOf obj Is clsSQLSelectDefinition Then
                Dim other As clsSQLSelectDefinition = CType(obj, clsSQLSelectDefinition)

                If other.Negative <> Me.Negative Then result = False
                If other.Operator <> Me.Operator Then result = False
                If other.Select <> Me.Select Then result = False
                ' Visual Basic string comparison treats Nothing as an empty string. A definition
                ' whose SelectedBlock is Nothing therefore equals one whose SelectedBlock is "".
                ' The same holds for UnSelectedBlock on the next line.
                If other.SelectedBlock <> Me.SelectedBlock Then result = False
                If other.UnSelectedBlock <> Me.UnSelectedBlock Then result = False

            Else
                ' Reached for Nothing and for objects of any other type, so those cases use the
                ' base notion of equality rather than the member-wise check.
                result = MyBase.Equals(obj)
            End If
            Return result
        End Function

    End Class

    ''' <summary>
    ''' Groups one selection definition per statistic dimension, plus GetPartialSumForAgent. Because
    ''' it is marked Serializable, binary serialization also needs every field type it holds to be
    ''' serializable.
    ''' </summary>
    <Serializable>
    Class clsStatisticSelection
        Implements ICloneable

        ''' <summary>
        ''' Every definition is created at construction, so none of these fields is Nothing on a
        ''' fresh instance and Clone can call Clone on each without checks. Assigning Nothing to any
        ''' of them makes Clone throw.
        ''' </summary>
        Public clsSQLSelectDefinition_Distributor As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Agent As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Association As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Object As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Project As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_MaterialGroup As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_PaymentPractice As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_DunningLetter As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_DocumentNote As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_State As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_CostCentre As New clsSQLSelectDefinition
        ''' <summary>
        ''' A plain Boolean, so Clone copies it by value.
        ''' </summary>
        Public GetPartialSumForAgent As Boolean = False

        ''' <summary>
        ''' Each definition is cloned separately instead of copying references. A filter edited on
        ''' the copy therefore leaves the original untouched. A definition field added to this class
        ''' must also be added here, or the copy keeps the empty default from its own initialiser.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim mClass As New clsStatisticSelection
            mClass.clsSQLSelectDefinition_Distributor = DirectCast(Me.clsSQLSelectDefinition_Distributor.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Agent = DirectCast(Me.clsSQLSelectDefinition_Agent.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Association = DirectCast(Me.clsSQLSelectDefinition_Association.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Object = DirectCast(Me.clsSQLSelectDefinition_Object.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Project = DirectCast(Me.clsSQLSelectDefinition_Project.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_MaterialGroup = DirectCast(Me.clsSQLSelectDefinition_MaterialGroup.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_PaymentPractice = DirectCast(Me.clsSQLSelectDefinition_PaymentPractice.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_DunningLetter = DirectCast(Me.clsSQLSelectDefinition_DunningLetter.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_DocumentNote = DirectCast(Me.clsSQLSelectDefinition_DocumentNote.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_State = DirectCast(Me.clsSQLSelectDefinition_State.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_CostCentre = DirectCast(Me.clsSQLSelectDefinition_CostCentre.Clone, clsSQLSelectDefinition)
            mClass.GetPartialSumForAgent = Me.GetPartialSumForAgent

            Return mClass
        End Function

    End Class

    '''<summary>
    ''' Suchfelder für den Reiter - Adresse
    '''</summary>
    <Serializable>
    Class clsWorkflowUserSearchFilterAddress
        Implements ICloneable

        ''' <summary>
        ''' Per-field switches for the address tab, all False by default. Clone copies them, but
        ''' none of the SQLString properties of this class reads them.
        ''' </summary>
        Public checkIdKey As Boolean = False
        Public checkMatchCode As Boolean = False
        Public checkCompany1 As Boolean = False
        Public checkCompany2 As Boolean = False
        Public checkCompany3 As Boolean = False
        Public checkCity As Boolean = False
        Public checkStreet As Boolean = False
        Public checkPostcode As Boolean = False
        Public checkDistrict As Boolean = False
        Public checkAvialability As Boolean = False
        Public checkAddressGLN As Boolean = False

        ''' <summary>
        ''' Created eagerly like the statistic definitions, so the SQLString getters and Clone can
        ''' dereference them without Nothing checks.
        ''' </summary>
        Public clsSQLSelectDefinition_State As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_FederalState As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_PostcodeCounties As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_PostcodeGovernmentDistrict As New clsSQLSelectDefinition

        Public clsSQLSelectDefinition_Selection As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_AddressCharacter As New clsSQLSelectDefinition

        ''' <summary>
        ''' Recomputed on every read from the current definition. The property passes the column
        ''' plus the definition's Select, Negative and SelectedBlock. Operator and UnSelectedBlock
        ''' are not passed, so changing them does not alter this string.
        ''' </summary>
        Public ReadOnly Property SQLStringState As String
            Get
                Return getSQLSearchBoxSelectString("Adr.Adr_LndIdKey",
                                                 clsSQLSelectDefinition_State.Select, clsSQLSelectDefinition_State.Negative,
                                                 clsSQLSelectDefinition_State.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringFederalState As String
            Get
                Return getSQLSearchBoxSelectString("Adr.Adr_BlIdKey",
                                                 clsSQLSelectDefinition_FederalState.Select, clsSQLSelectDefinition_FederalState.Negative,
                                                 clsSQLSelectDefinition_FederalState.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Counties and government districts both target Adr.Adr_AGS and differ only in the numeric
        ''' argument: 5 here, 3 in the next property. If the column changes, keep both properties in
        ''' step.
        ''' </summary>
        Public ReadOnly Property SQLStringPostcodeCounties As String
            Get
                Return getSQLSearchBoxSelectString("Adr.Adr_AGS", 5,
                                                   clsSQLSelectDefinition_PostcodeCounties.Select, clsSQLSelectDefinition_PostcodeCounties.Negative,
                                                   clsSQLSelectDefinition_PostcodeCounties.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringPostcodeGovernmentDistrict As String
            Get
                Return getSQLSearchBoxSelectString("Adr.Adr_AGS", 3,
                                                   clsSQLSelectDefinition_PostcodeGovernmentDistrict.Select, clsSQLSelectDefinition_PostcodeGovernmentDistrict.Negative,
                                                   clsSQLSelectDefinition_PostcodeGovernmentDistrict.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringAddressCharacter As String
            Get
                Return getSQLSearchBoxSelectString("Adr.Adr_Kng",
                                                 clsSQLSelectDefinition_AddressCharacter.Select, clsSQLSelectDefinition_AddressCharacter.Negative,
                                                 clsSQLSelectDefinition_AddressCharacter.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' The only criterion in this class built as a sub-select. It is also the only one that
        ''' passes the definition's Operator, so Operator affects the selection criterion but none
        ''' of the plain column filters above.
        ''' </summary>
        Public ReadOnly Property SQLStringSelection As String
            Get
                Return getSQLSearchBoxSubSelectString("[C_AdresseSubSelektion].AdrSubSel_SelIdKey", 'Bedingung, welches Feld soll in der Unterabfrag abgerufen werden
                                                        "Adr.Adr_IdKey", 'Bedingung, welches Feld soll in der Hauptabfrage abgleichen werden
                                                        "[C_AdresseSubSelektion]", 'FROM Teil der Unterabfrag
                                                        "[C_AdresseSubSelektion].AdrSubSel_AdrIdKey", 'Bedingung, welches Feld soll in der Unterabfrag verglichen werden
                                                        clsSQLSelectDefinition_Selection.Select, clsSQLSelectDefinition_Selection.Negative,
                                                        clsSQLSelectDefinition_Selection.Operator,
                                                        clsSQLSelectDefinition_Selection.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Copies the eleven check flags by value, then clones the six definitions. Any new flag or
        ''' definition needs a matching line here, or the copy falls back to the default False or a
        ''' fresh empty definition.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim mClass As New clsWorkflowUserSearchFilterAddress
            mClass.checkIdKey = checkIdKey
            mClass.checkMatchCode = checkMatchCode
            mClass.checkCompany1 = checkCompany1
            mClass.checkCompany2 = checkCompany2
            mClass.checkCompany3 = checkCompany3
            mClass.checkCity = checkCity
            mClass.checkStreet = checkStreet
            mClass.checkPostcode = checkPostcode
            mClass.checkDistrict = checkDistrict
            mClass.checkAvialability = checkAvialability
            mClass.checkAddressGLN = checkAddressGLN

            mClass.clsSQLSelectDefinition_State = DirectCast(Me.clsSQLSelectDefinition_State.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_FederalState = DirectCast(Me.clsSQLSelectDefinition_FederalState.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_PostcodeCounties = DirectCast(Me.clsSQLSelectDefinition_PostcodeCounties.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_PostcodeGovernmentDistrict = DirectCast(Me.clsSQLSelectDefinition_PostcodeGovernmentDistrict.Clone, clsSQLSelectDefinition)

            mClass.clsSQLSelectDefinition_Selection = DirectCast(Me.clsSQLSelectDefinition_Selection.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_AddressCharacter = DirectCast(Me.clsSQLSelectDefinition_AddressCharacter.Clone, clsSQLSelectDefinition)

            Return mClass
        End Function
    End Class

    '''<summary>
    ''' Suchfelder für den Reiter - Zusatzinfos
    '''</summary>
    <Serializable>
    Class clsWorkflowUserSearchFilterCustomerAdditionalInfo
        Implements ICloneable

        ''' <summary>
        ''' Per-field switches for the customer additional-info tab, all False by default. They are
        ''' carried only by value through Clone; the SQLString properties do not read them.
        ''' </summary>
        Public checkCustomerNumber As Boolean = False
        Public checkDebitorNumber As Boolean = False
        Public checkCategory As Boolean = False
        Public checkContactInfo As Boolean = False
        Public checkOtherInfo1 As Boolean = False
        Public checkOtherInfo2 As Boolean = False
        Public checkOtherInfo3 As Boolean = False
        Public checkLockInfo As Boolean = False
        Public checkEDIIdentifier As Boolean = False

        ''' <summary>
        ''' All five definitions are created at construction, which Clone and the getters rely on.
        ''' </summary>
        Public clsSQLSelectDefinition_MainType As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Trade As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Group As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Tour As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Lock As New clsSQLSelectDefinition

        ''' <summary>
        ''' The five properties here share one pattern on HptKdZ columns and differ only in column
        ''' name and definition. The distributor class repeats the same pattern on HptLfZ columns,
        ''' so a change to one usually needs mirroring in the other.
        ''' </summary>
        Public ReadOnly Property SQLStringMainType As String
            Get
                Return getSQLSearchBoxSelectString("HptKdZ.HptKdZ_HptArtIdKey",
                                                 clsSQLSelectDefinition_MainType.Select, clsSQLSelectDefinition_MainType.Negative,
                                                 clsSQLSelectDefinition_MainType.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringTrade As String
            Get
                Return getSQLSearchBoxSelectString("HptKdZ.HptKdZ_BraIdKey",
                                                 clsSQLSelectDefinition_Trade.Select, clsSQLSelectDefinition_Trade.Negative,
                                                 clsSQLSelectDefinition_Trade.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringGroup As String
            Get
                Return getSQLSearchBoxSelectString("HptKdZ.HptKdZ_GrpIdKey",
                                                 clsSQLSelectDefinition_Group.Select, clsSQLSelectDefinition_Group.Negative,
                                                 clsSQLSelectDefinition_Group.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringTour As String
            Get
                Return getSQLSearchBoxSelectString("HptKdZ.HptKdZ_TourIdKey",
                                                 clsSQLSelectDefinition_Tour.Select, clsSQLSelectDefinition_Tour.Negative,
                                                 clsSQLSelectDefinition_Tour.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringLock As String
            Get
                ' The Lock definition filters the HptKdZ_Sperre column through the same helper as
                ' the key-based columns above, using Select, Negative and SelectedBlock only.
                Return getSQLSearchBoxSelectString("HptKdZ.HptKdZ_Sperre",
                                                 clsSQLSelectDefinition_Lock.Select, clsSQLSelectDefinition_Lock.Negative,
                                                 clsSQLSelectDefinition_Lock.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Copies nine flags by value and clones all five definitions, so the copy shares no
        ''' definition object with the source.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim mClass As New clsWorkflowUserSearchFilterCustomerAdditionalInfo
            mClass.checkCustomerNumber = checkCustomerNumber
            mClass.checkDebitorNumber = checkDebitorNumber
            mClass.checkCategory = checkCategory
            mClass.checkContactInfo = checkContactInfo
            mClass.checkOtherInfo1 = checkOtherInfo1
            mClass.checkOtherInfo2 = checkOtherInfo2
            mClass.checkOtherInfo3 = checkOtherInfo3
            mClass.checkLockInfo = checkLockInfo
            mClass.checkEDIIdentifier = checkEDIIdentifier

            mClass.clsSQLSelectDefinition_MainType = DirectCast(Me.clsSQLSelectDefinition_MainType.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Trade = DirectCast(Me.clsSQLSelectDefinition_Trade.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Group = DirectCast(Me.clsSQLSelectDefinition_Group.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Tour = DirectCast(Me.clsSQLSelectDefinition_Tour.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Lock = DirectCast(Me.clsSQLSelectDefinition_Lock.Clone, clsSQLSelectDefinition)

            Return mClass
        End Function
    End Class

    '''<summary>
    ''' Suchfelder für den Reiter - Zusatzinfos
    '''</summary>
    <Serializable>
    Class clsWorkflowUserSearchFilterAdditionalInfo
        Implements ICloneable

        ''' <summary>
        ''' Switches for the corporate data fields, all False by default. This class carries only
        ''' one selection definition.
        ''' </summary>
        Public checkOwner1 As Boolean = False
        Public checkOwner2 As Boolean = False
        Public checkRegisterJustice As Boolean = False
        Public checkRegisterNumber As Boolean = False
        Public checkSalesTaxIdentificationNumber As Boolean = False
        Public checkTaxNumber As Boolean = False
        Public checkGLN As Boolean = False

        Public clsSQLSelectDefinition_CorporationForm As New clsSQLSelectDefinition

        ''' <summary>
        ''' Recomputed on each read from clsSQLSelectDefinition_CorporationForm against the
        ''' HptZ_GesArtIdKey column. Operator and UnSelectedBlock are not passed.
        ''' </summary>
        Public ReadOnly Property SQLStringCorporationForm As String
            Get
                Return getSQLSearchBoxSelectString("HptZ.HptZ_GesArtIdKey",
                                                 clsSQLSelectDefinition_CorporationForm.Select, clsSQLSelectDefinition_CorporationForm.Negative,
                                                 clsSQLSelectDefinition_CorporationForm.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Copies the seven flags by value and clones the single definition.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim mClass As New clsWorkflowUserSearchFilterAdditionalInfo
            mClass.checkOwner1 = checkOwner1
            mClass.checkOwner2 = checkOwner2
            mClass.checkRegisterJustice = checkRegisterJustice
            mClass.checkRegisterNumber = checkRegisterNumber
            mClass.checkSalesTaxIdentificationNumber = checkSalesTaxIdentificationNumber
            mClass.checkTaxNumber = checkTaxNumber
            mClass.checkGLN = checkGLN

            mClass.clsSQLSelectDefinition_CorporationForm = DirectCast(Me.clsSQLSelectDefinition_CorporationForm.Clone, clsSQLSelectDefinition)

            Return mClass
        End Function
    End Class

    '''<summary>
    ''' Suchfelder für den Reiter - Zusatzinfos
    '''</summary>
    <Serializable>
    Class clsWorkflowUserSearchFilterObjectAdditionalInfo
        Implements ICloneable

        ''' <summary>
        ''' The only check flag of the object tab. It is copied by Clone and not read by either
        ''' SQLString property.
        ''' </summary>
        Public checkObjectNumber As Boolean = False

        ''' <summary>
        ''' Both definitions are built eagerly, so the getters below never meet Nothing on a fresh
        ''' instance.
        ''' </summary>
        Public clsSQLSelectDefinition_MainType As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_End As New clsSQLSelectDefinition

        Public ReadOnly Property SQLStringMainType As String
            Get
                Return getSQLSearchBoxSelectString("HptObjZ.HptObjZ_HptArtIdKey",
                                                 clsSQLSelectDefinition_MainType.Select, clsSQLSelectDefinition_MainType.Negative,
                                                 clsSQLSelectDefinition_MainType.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' The End definition filters the HptObjZ_Sperre column; the property name and the column
        ''' name differ, so go by the column when tracing the resulting SQL.
        ''' </summary>
        Public ReadOnly Property SQLStringEnd As String
            Get
                Return getSQLSearchBoxSelectString("HptObjZ.HptObjZ_Sperre",
                                                 clsSQLSelectDefinition_End.Select, clsSQLSelectDefinition_End.Negative,
                                                 clsSQLSelectDefinition_End.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Copies the flag and clones both definitions. New members must be added here too.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim mClass As New clsWorkflowUserSearchFilterObjectAdditionalInfo
            mClass.checkObjectNumber = checkObjectNumber

            mClass.clsSQLSelectDefinition_MainType = DirectCast(Me.clsSQLSelectDefinition_MainType.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_End = DirectCast(Me.clsSQLSelectDefinition_End.Clone, clsSQLSelectDefinition)

            Return mClass
        End Function
    End Class

    '''<summary>
    ''' Suchfelder für den Reiter - Zusatzinfos
    '''</summary>
    <Serializable>
    Class clsWorkflowUserSearchFilterDistributorAdditionalInfo
        Implements ICloneable

        ''' <summary>
        ''' Distributor-tab switches, all False by default. They mirror the customer tab except that
        ''' there is no EDI flag.
        ''' </summary>
        Public checkDistributorNumber As Boolean = False
        Public checkCreditorNumber As Boolean = False
        Public checkCategory As Boolean = False
        Public checkContactInfo As Boolean = False
        Public checkOtherInfo1 As Boolean = False
        Public checkOtherInfo2 As Boolean = False
        Public checkOtherInfo3 As Boolean = False
        Public checkLockInfo As Boolean = False

        ''' <summary>
        ''' Created at construction like the customer-tab definitions, so Clone can call Clone on
        ''' each.
        ''' </summary>
        Public clsSQLSelectDefinition_MainType As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Trade As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Group As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Tour As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Lock As New clsSQLSelectDefinition

        ''' <summary>
        ''' Same construction as the customer tab's SQLStringMainType but on the HptLfZ table alias,
        ''' passing Select, Negative and SelectedBlock only.
        ''' </summary>
        Public ReadOnly Property SQLStringMainType As String
            Get
                Return getSQLSearchBoxSelectString("HptLfZ.HptLfZ_HptArtIdKey",
                                                 clsSQLSelectDefinition_MainType.Select, clsSQLSelectDefinition_MainType.Negative,
                                                 clsSQLSelectDefinition_MainType.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringTrade As String
            Get
                Return getSQLSearchBoxSelectString("HptLfZ.HptLfZ_BraIdKey",
                                                 clsSQLSelectDefinition_Trade.Select, clsSQLSelectDefinition_Trade.Negative,
                                                 clsSQLSelectDefinition_Trade.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringGroup As String
            Get
                Return getSQLSearchBoxSelectString("HptLfZ.HptLfZ_GrpIdKey",
                                                 clsSQLSelectDefinition_Group.Select, clsSQLSelectDefinition_Group.Negative,
                                                 clsSQLSelectDefinition_Group.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringTour As String
            Get
                Return getSQLSearchBoxSelectString("HptLfZ.HptLfZ_TourIdKey",
                                                 clsSQLSelectDefinition_Tour.Select, clsSQLSelectDefinition_Tour.Negative,
                                                 clsSQLSelectDefinition_Tour.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringLock As String
            Get
                ' The distributor Lock definition targets HptLfZ_Sperre, the counterpart of
                ' HptKdZ_Sperre in the customer class.
                Return getSQLSearchBoxSelectString("HptLfZ.HptLfZ_Sperre",
                                                 clsSQLSelectDefinition_Lock.Select, clsSQLSelectDefinition_Lock.Negative,
                                                 clsSQLSelectDefinition_Lock.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' Copies eight flags by value and clones five definitions. It must be kept aligned with
        ''' the field list above when members are added.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim mClass As New clsWorkflowUserSearchFilterDistributorAdditionalInfo
            mClass.checkDistributorNumber = checkDistributorNumber
            mClass.checkCreditorNumber = checkCreditorNumber
            mClass.checkCategory = checkCategory
            mClass.checkContactInfo = checkContactInfo
            mClass.checkOtherInfo1 = checkOtherInfo1
            mClass.checkOtherInfo2 = checkOtherInfo2
            mClass.checkOtherInfo3 = checkOtherInfo3
            mClass.checkLockInfo = checkLockInfo

            mClass.clsSQLSelectDefinition_MainType = DirectCast(Me.clsSQLSelectDefinition_MainType.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Trade = DirectCast(Me.clsSQLSelectDefinition_Trade.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Group = DirectCast(Me.clsSQLSelectDefinition_Group.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Tour = DirectCast(Me.clsSQLSelectDefinition_Tour.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Lock = DirectCast(Me.clsSQLSelectDefinition_Lock.Clone, clsSQLSelectDefinition)

            Return mClass
        End Function
    End Class

    '''<summary>
    ''' Suchfelder für den Reiter - Zusatzinfos
    '''</summary>
    <Serializable>
    Class clsWorkflowUserSearchFilterBillingAdditionalInfo
        Implements ICloneable

        ''' <summary>
        ''' The billing tab has no check flags; its state is only these three definitions, each
        ''' created at construction.
        ''' </summary>
        Public clsSQLSelectDefinition_PaymentPractice As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_DeliveryCondition As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Dispatch As New clsSQLSelectDefinition

        ''' <summary>
        ''' Each billing property reads one definition and one HptKdZFkt column, recomputed on every
        ''' read.
        ''' </summary>
        Public ReadOnly Property SQLStringPaymentPractice As String
            Get
                Return getSQLSearchBoxSelectString("HptKdZFkt.HptKdZFkt_ZArtIdKey",
                                                 clsSQLSelectDefinition_PaymentPractice.Select, clsSQLSelectDefinition_PaymentPractice.Negative,
                                                 clsSQLSelectDefinition_PaymentPractice.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringDeliveryCondition As String
            Get
                Return getSQLSearchBoxSelectString("HptKdZFkt.HptKdZFkt_LfArtIdKey",
                                                 clsSQLSelectDefinition_DeliveryCondition.Select, clsSQLSelectDefinition_DeliveryCondition.Negative,
                                                 clsSQLSelectDefinition_DeliveryCondition.SelectedBlock)
            End Get
        End Property

        Public ReadOnly Property SQLStringDispatch As String
            Get
                Return getSQLSearchBoxSelectString("HptKdZFkt.HptKdZFkt_VsArtIdKey",
                                                 clsSQLSelectDefinition_Dispatch.Select, clsSQLSelectDefinition_Dispatch.Negative,
                                                 clsSQLSelectDefinition_Dispatch.SelectedBlock)
            End Get
        End Property

        ''' <summary>
        ''' With no flags to copy, Clone consists of the three definition clones. Every other member
        ''' of the copy keeps its constructor default.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim mClass As New clsWorkflowUserSearchFilterBillingAdditionalInfo

            mClass.clsSQLSelectDefinition_PaymentPractice = DirectCast(Me.clsSQLSelectDefinition_PaymentPractice.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_DeliveryCondition = DirectCast(Me.clsSQLSelectDefinition_DeliveryCondition.Clone, clsSQLSelectDefinition)
            mClass.clsSQLSelectDefinition_Dispatch = DirectCast(Me.clsSQLSelectDefinition_Dispatch.Clone, clsSQLSelectDefinition)

            Return mClass
        End Function
    End Class

    '''<summary>
    ''' für die Verwaltung der Workflow User für das Suchfenster
    '''</summary>
    <Serializable>
    Partial Class clsWorkflowUserManagement
        Implements ICloneable

        ''' <summary>
        ''' Defaults to -1 on a new instance. Clone copies it unchanged, so a copy carries the same
        ''' IdKey as its source.
        ''' </summary>
        Public IdKey As Long = -1
        ''' <summary>
        ''' Created at construction and cloned through its own Clone rather than shared. A change to
        ''' the copy's date object therefore does not reach the source.
        ''' </summary>
        Public LastExecute As New clsCSDate
        Public clsWorkflowUserManagementReport_OpenItemList As New clsWorkflowUserManagementReport
        Public clsWorkflowUserManagementReport_ItemList As New clsWorkflowUserManagementReport
        Public clsWorkflowUserManagementReport_OutgoingInvoiceList As New clsWorkflowUserManagementReport
        Public clsWorkflowUserManagementReport_CreditItemList As New clsWorkflowUserManagementReport
        Public clsWorkflowUserManagementReport_IncomingPaymentList As New clsWorkflowUserManagementReport

        ''' <summary>
        ''' Each nested object is cloned through its own Clone and cast back with DirectCast. If a
        ''' nested Clone returned another type, the cast would throw InvalidCastException. A report
        ''' field added to this class must also be added here.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim mClass As New clsWorkflowUserManagement
            mClass.IdKey = Me.IdKey
            mClass.LastExecute = DirectCast(Me.LastExecute.Clone, clsCSDate)
            mClass.clsWorkflowUserManagementReport_OpenItemList = DirectCast(Me.clsWorkflowUserManagementReport_OpenItemList.Clone, clsWorkflowUserManagementReport)
            mClass.clsWorkflowUserManagementReport_ItemList = DirectCast(Me.clsWorkflowUserManagementReport_ItemList.Clone, clsWorkflowUserManagementReport)
            mClass.clsWorkflowUserManagementReport_OutgoingInvoiceList = DirectCast(Me.clsWorkflowUserManagementReport_OutgoingInvoiceList.Clone, clsWorkflowUserManagementReport)
            mClass.clsWorkflowUserManagementReport_CreditItemList = DirectCast(Me.clsWorkflowUserManagementReport_CreditItemList.Clone, clsWorkflowUserManagementReport)
            mClass.clsWorkflowUserManagementReport_IncomingPaymentList = DirectCast(Me.clsWorkflowUserManagementReport_IncomingPaymentList.Clone, clsWorkflowUserManagementReport)
            Return mClass
        End Function

    End Class

End Class
