' Defines data holders nested in CSStructure, most of which copy themselves through
' ICloneable.Clone by assigning value fields and calling Clone on nested objects. Two of them,
' clsMainUserEmploymentInfo and clsMainUserResponsibleArticleType, also build SQL text.
' getSqlFieldsString lists a block's columns under [prefix.column] aliases,
' getSqlBlockFieldsString adds related and optional save-info columns, and
' getSqlBlockCompleteJoinString emits a LEFT JOIN from a caller-given key column followed by the
' joins from getSqlBlockJoinString. A caller must pass the same prefix to the field builder and
' the join builder of one block, because the column references use the aliases that the joins
' introduce. The count classes build fixed-size nested arrays of counters in their constructors.
Imports Newtonsoft.Json

Partial Public Class CSStructure


#Region "clsContactpersonSignature"

    ''' <summary>
    ''' Ansprechpartner
    ''' </summary>
    ''' <remarks></remarks>
    Partial Public Class clsContactpersonSignature
        Implements ICloneable
        ''' <summary>
        ''' Builds a new instance and copies the key fields and Picture by assignment. clsSaveInfo
        ''' is cloned only when present, so copying an object without save info keeps Nothing there
        ''' instead of throwing. Picture is not cloned, so whether the copy shares it with the
        ''' source depends on its type.
        ''' </summary>
        Public Overloads Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmp As New clsContactpersonSignature
            tmp.IdKey = IdKey
            tmp.AddressIdKey = AddressIdKey
            tmp.Picture = Picture
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)
            Return tmp
        End Function

        ''' <summary>
        ''' Declared without an As clause, so the property returns Object. Together with
        ''' dbPrimaryFieldName it names a table and its key column for this class.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "C_PartnerSignatur"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "AdrApSig_IdKey"
            End Get
        End Property

    End Class

#End Region


    ''' <summary>
    ''' Is embedded in clsMainAdditionalInfo_Licence and copied through that class's Clone. Every
    ''' field is a number, string or enum value, so plain assignment in Clone gives a copy that
    ''' shares nothing mutable with the source.
    ''' </summary>
    Public Class clsFAS
        Implements ICloneable

        Public IdKey As Long = -1
        Public ClientNumber As String = ""
        Public AdviserNumber As String = ""
        Public AccountLenght As Integer = 8
        Public KeyField As enumFASKeyField = enumFASKeyField.None
        Public TaxationType As String = "I"

        Public Function Clone() As Object Implements ICloneable.Clone

            Dim tmpClone As New clsFAS

            tmpClone.IdKey = IdKey
            tmpClone.ClientNumber = ClientNumber
            tmpClone.AdviserNumber = AdviserNumber
            tmpClone.AccountLenght = AccountLenght
            tmpClone.KeyField = KeyField
            tmpClone.TaxationType = TaxationType

            Return tmpClone

        End Function

    End Class

#Region "clsMainAdditionalInfo_Licence"

    ''' <summary>
    ''' clsCorporationForm and clsFAS are created along with the instance, so Clone can call their
    ''' Clone without a null check. clsSaveInfo has no initializer and starts as Nothing.
    ''' </summary>
    Public Class clsMainAdditionalInfo_Licence
        Implements System.ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public clsCorporationForm As New clsCorporationForm
        Public Owner1 As String = ""
        Public Owner2 As String = ""
        Public RegisterJustice As String = ""
        Public RegisterNumber As String = ""
        Public SalesTaxIdentificationNumber As String = ""
        Public TaxNumber As String = ""
        Public CreditorIdentNumber As String = ""
        Public clsFAS As New clsFAS
        Public CountUser As Long = 0

        Public CreditCard_EOS As Boolean = False
        Public CreditCard_EOS_ID As String = ""
        Public CreditCard_EOS_Code As String = ""

        Public EDIIdentifier As String = ""

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Gibt ein Klonobjekt der selben Klasse zurück.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            ' The two nested objects are deep-copied, so editing the clone's clsFAS or
            ' clsCorporationForm leaves the source untouched. If a caller has set either field to
            ' Nothing, the Clone call on it throws NullReferenceException.
            Dim tmpClone As New clsMainAdditionalInfo_Licence

            tmpClone.IdKey = IdKey
            tmpClone.MainIdKey = MainIdKey
            tmpClone.clsCorporationForm = clsCorporationForm.Clone
            tmpClone.Owner1 = Owner1
            tmpClone.Owner2 = Owner2
            tmpClone.RegisterJustice = RegisterJustice
            tmpClone.RegisterNumber = RegisterNumber
            tmpClone.SalesTaxIdentificationNumber = SalesTaxIdentificationNumber
            tmpClone.TaxNumber = TaxNumber
            tmpClone.CreditorIdentNumber = CreditorIdentNumber
            tmpClone.clsFAS = clsFAS.Clone
            tmpClone.CountUser = CountUser
            tmpClone.CreditCard_EOS = CreditCard_EOS
            tmpClone.CreditCard_EOS_ID = CreditCard_EOS_ID
            tmpClone.CreditCard_EOS_Code = CreditCard_EOS_Code
            tmpClone.EDIIdentifier = EDIIdentifier
            ' The If keeps Clone working for objects that never got save info, and it leaves the
            ' copy's clsSaveInfo as Nothing as well.
            tmpClone.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)
            Return tmpClone

        End Function

    End Class

#End Region


    ''' <summary>
    ''' Holds ten free string slots plus IdKey. Clone copies each slot explicitly, so a new slot
    ''' needs both a field and a line in Clone.
    ''' </summary>
    Public Class clsMainAdditionalInfo_Licence_MoreCategory
        Implements System.ICloneable

        Public IdKey As Long = -1
        Public More_Category1 As String = ""
        Public More_Category2 As String = ""
        Public More_Category3 As String = ""
        Public More_Category4 As String = ""
        Public More_Category5 As String = ""
        Public More_Category6 As String = ""
        Public More_Category7 As String = ""
        Public More_Category8 As String = ""
        Public More_Category9 As String = ""
        Public More_Category10 As String = ""

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim tmpClone As New clsMainAdditionalInfo_Licence_MoreCategory

            tmpClone.IdKey = IdKey
            tmpClone.More_Category1 = More_Category1
            tmpClone.More_Category2 = More_Category2
            tmpClone.More_Category3 = More_Category3
            tmpClone.More_Category4 = More_Category4
            tmpClone.More_Category5 = More_Category5
            tmpClone.More_Category6 = More_Category6
            tmpClone.More_Category7 = More_Category7
            tmpClone.More_Category8 = More_Category8
            tmpClone.More_Category9 = More_Category9
            tmpClone.More_Category10 = More_Category10

            Return tmpClone

        End Function

    End Class

    ''' <summary>
    ''' Pairs each of ten string slots with an enumMOREControlType that defaults to Textbox. Clone
    ''' copies each pair together, so slot n keeps both its text and its control type.
    ''' </summary>
    Public Class clsMainAdditionalInfo_Licence_MoreCategoryGroup
        Implements System.ICloneable

        Public IdKey As Long = -1
        Public More_CategoryGroup1 As String = ""
        Public More_CategoryGroup1_MOREControlType As enumMOREControlType = enumMOREControlType.Textbox
        Public More_CategoryGroup2 As String = ""
        Public More_CategoryGroup2_MOREControlType As enumMOREControlType = enumMOREControlType.Textbox
        Public More_CategoryGroup3 As String = ""
        Public More_CategoryGroup3_MOREControlType As enumMOREControlType = enumMOREControlType.Textbox
        Public More_CategoryGroup4 As String = ""
        Public More_CategoryGroup4_MOREControlType As enumMOREControlType = enumMOREControlType.Textbox
        Public More_CategoryGroup5 As String = ""
        Public More_CategoryGroup5_MOREControlType As enumMOREControlType = enumMOREControlType.Textbox
        Public More_CategoryGroup6 As String = ""
        Public More_CategoryGroup6_MOREControlType As enumMOREControlType = enumMOREControlType.Textbox
        Public More_CategoryGroup7 As String = ""
        Public More_CategoryGroup7_MOREControlType As enumMOREControlType = enumMOREControlType.Textbox
        Public More_CategoryGroup8 As String = ""
        Public More_CategoryGroup8_MOREControlType As enumMOREControlType = enumMOREControlType.Textbox
        Public More_CategoryGroup9 As String = ""
        Public More_CategoryGroup9_MOREControlType As enumMOREControlType = enumMOREControlType.Textbox
        Public More_CategoryGroup10 As String = ""
        Public More_CategoryGroup10_MOREControlType As enumMOREControlType = enumMOREControlType.Textbox

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim tmpClone As New clsMainAdditionalInfo_Licence_MoreCategoryGroup

            tmpClone.IdKey = IdKey
            tmpClone.More_CategoryGroup1 = More_CategoryGroup1
            tmpClone.More_CategoryGroup1_MOREControlType = More_CategoryGroup1_MOREControlType
            tmpClone.More_CategoryGroup2 = More_CategoryGroup2
            tmpClone.More_CategoryGroup2_MOREControlType = More_CategoryGroup2_MOREControlType
            tmpClone.More_CategoryGroup3 = More_CategoryGroup3
            tmpClone.More_CategoryGroup3_MOREControlType = More_CategoryGroup3_MOREControlType
            tmpClone.More_CategoryGroup4 = More_CategoryGroup4
            tmpClone.More_CategoryGroup4_MOREControlType = More_CategoryGroup4_MOREControlType
            tmpClone.More_CategoryGroup5 = More_CategoryGroup5
            tmpClone.More_CategoryGroup5_MOREControlType = More_CategoryGroup5_MOREControlType
            tmpClone.More_CategoryGroup6 = More_CategoryGroup6
            tmpClone.More_CategoryGroup6_MOREControlType = More_CategoryGroup6_MOREControlType
            tmpClone.More_CategoryGroup7 = More_CategoryGroup7
            tmpClone.More_CategoryGroup7_MOREControlType = More_CategoryGroup7_MOREControlType
            tmpClone.More_CategoryGroup8 = More_CategoryGroup8
            tmpClone.More_CategoryGroup8_MOREControlType = More_CategoryGroup8_MOREControlType
            tmpClone.More_CategoryGroup9 = More_CategoryGroup9
            tmpClone.More_CategoryGroup9_MOREControlType = More_CategoryGroup9_MOREControlType
            tmpClone.More_CategoryGroup10 = More_CategoryGroup10
            tmpClone.More_CategoryGroup10_MOREControlType = More_CategoryGroup10_MOREControlType

            Return tmpClone

        End Function

    End Class

#Region "Lizenz starten ObjektAnzahl, AgreementAnzahl"

    ''' <summary>
    ''' Plain counters and sums, with no Clone. Instances are created by
    ''' clsLicenceObjectAgreementYear for the month slots it fills.
    ''' </summary>
    Public Class clsLicenceObjectAgreementCount

        Public CountNew As Long = 0
        Public CountNewOnAir As Long = 0
        Public CountAll As Long = 0
        Public CountAllOnAir As Long = 0
        Public CountCustomer As Long = 0
        Public AgreementSumBuilding As Decimal = 0
        Public AgreementSum As Decimal = 0
        Public BillingSum As Decimal = 0

    End Class

    Public Class clsLicenceObjectAgreement
        ''' <summary>
        ''' Year(15) declares indexes 0 through 15, which gives 16 slots. The constructor fills
        ''' every one of them, so no slot is Nothing after construction.
        ''' </summary>
        Public Year(15) As clsLicenceObjectAgreementYear

        Public Sub New()

            ' Year.Count is the array length, 16, so iCount runs from 0 to 15.
            For iCount As Int16 = 0 To Year.Count - 1
                Year(iCount) = New clsLicenceObjectAgreementYear
            Next

        End Sub
    End Class

    Public Class clsLicenceObjectAgreementYear
        ''' <summary>
        ''' Monat0 soll zum Lizenzstart verwendet werden
        ''' </summary>
        ''' <remarks></remarks>
        Public MonthObject(13) As clsLicenceObjectAgreementCount
        ''' <summary>
        ''' MonthObject(13) and MonthAgreement(13) each have 14 slots, indexed 0 through 13, and the
        ''' two arrays run in parallel by month index.
        ''' </summary>
        Public MonthAgreement(13) As clsLicenceObjectAgreementCount

        Public Sub New()
            ' Only indexes 1 to 13 are filled, so index 0 of both arrays stays Nothing after
            ' construction. Code that uses slot 0 must first assign a
            ' clsLicenceObjectAgreementCount there.
            For iCount As Int16 = 1 To 13
                MonthObject(iCount) = New clsLicenceObjectAgreementCount
                MonthAgreement(iCount) = New clsLicenceObjectAgreementCount
            Next
        End Sub
    End Class

#End Region


#Region "clsMainUserEmploymentInfo"

    ''' <summary>
    ''' Holds one day's entry in the seven-day set held by clsMainUserEmploymentInfo. The times are
    ''' stored as strings, so nothing here checks their format or whether TimeFrom comes before
    ''' TimeTo.
    ''' </summary>
    Public Class clsWorkingHours
        Implements ICloneable

        Public Workday As Boolean = False
        Public TimeFrom As String = ""
        Public TimeTo As String = ""
        Public BreakTime As Integer = 0

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim tmpClone As New clsWorkingHours

            tmpClone.Workday = Workday
            tmpClone.TimeFrom = TimeFrom
            tmpClone.TimeTo = TimeTo
            tmpClone.BreakTime = BreakTime

            Return tmpClone

        End Function

    End Class


    ''' <summary>
    ''' Class der MainUserEmploymentInfo
    ''' </summary>
    ''' <remarks></remarks>
    Public Class clsMainUserEmploymentInfo
        Implements ICloneable
        ''' <summary>
        ''' IdKey and MainIdKey start at -1. The two dates and the seven day objects are created
        ''' along with the instance, so Clone can call Clone on them directly.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public clsCSDate_HolidayBegin As New clsCSDate
        Public clsCSDate_HolidayEnd As New clsCSDate
        Public Holidays As Decimal = 0
        Public Info As String = ""

        ''' <summary>
        ''' Each weekday gets its own clsWorkingHours instance, so changing one day never changes
        ''' another.
        ''' </summary>
        Public clsWorkingHours_Monday As New clsWorkingHours
        Public clsWorkingHours_Tuesday As New clsWorkingHours
        Public clsWorkingHours_Wednesday As New clsWorkingHours
        Public clsWorkingHours_Thursday As New clsWorkingHours
        Public clsWorkingHours_Friday As New clsWorkingHours
        Public clsWorkingHours_Saturday As New clsWorkingHours
        Public clsWorkingHours_Sunday As New clsWorkingHours

        Public RemainingHoliday As Decimal = 0
        Public AdditionalHoliday As Decimal = 0

        ''' <summary>
        ''' Has no initializer, so it is Nothing until a caller assigns it. Clone keeps it Nothing
        ''' rather than calling Clone on it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        Public CalculateOvertime As Boolean = False
        Public CalculateOvertimeFromMinutes As Integer = 0
        Public CalculateAbsenteeism As Boolean = False

        ''' <summary>
        ''' The copy gets its own clones of both dates, of the seven day schedules and of any save
        ''' info. A nested date or day field that a caller set to Nothing makes the matching Clone
        ''' call throw.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim tmpClone As New clsMainUserEmploymentInfo

            tmpClone.IdKey = IdKey
            tmpClone.MainIdKey = MainIdKey
            tmpClone.clsCSDate_HolidayBegin = clsCSDate_HolidayBegin.Clone
            tmpClone.clsCSDate_HolidayEnd = clsCSDate_HolidayEnd.Clone
            tmpClone.Holidays = Holidays
            tmpClone.Info = Info

            tmpClone.clsWorkingHours_Monday = clsWorkingHours_Monday.Clone
            tmpClone.clsWorkingHours_Tuesday = clsWorkingHours_Tuesday.Clone
            tmpClone.clsWorkingHours_Wednesday = clsWorkingHours_Wednesday.Clone
            tmpClone.clsWorkingHours_Thursday = clsWorkingHours_Thursday.Clone
            tmpClone.clsWorkingHours_Friday = clsWorkingHours_Friday.Clone
            tmpClone.clsWorkingHours_Saturday = clsWorkingHours_Saturday.Clone
            tmpClone.clsWorkingHours_Sunday = clsWorkingHours_Sunday.Clone

            tmpClone.RemainingHoliday = RemainingHoliday
            tmpClone.AdditionalHoliday = AdditionalHoliday

            tmpClone.CalculateOvertime = CalculateOvertime
            tmpClone.CalculateOvertimeFromMinutes = CalculateOvertimeFromMinutes
            tmpClone.CalculateAbsenteeism = CalculateAbsenteeism

            tmpClone.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return tmpClone

        End Function

        ''' <summary>
        ''' Lists 39 columns, each qualified by prefix and aliased as [prefix.column], so several
        ''' blocks with different prefixes can share one SELECT without name clashes. Every entry,
        ''' the last one included, ends in ", ", so the caller must append further columns or strip
        ''' the trailing comma. For prefix "U" the first entry is U.HptUserU_IdKey AS
        ''' [U.HptUserU_IdKey], followed by the separator.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpSb As New System.Text.StringBuilder

            tmpSb.Append(prefix & ".HptUserU_IdKey AS [" & prefix & ".HptUserU_IdKey], ")
            tmpSb.Append(prefix & ".HptUserU_HptIdKey AS [" & prefix & ".HptUserU_HptIdKey], ")

            tmpSb.Append(prefix & ".HptUserU_ZR_VonDat AS [" & prefix & ".HptUserU_ZR_VonDat], ")
            tmpSb.Append(prefix & ".HptUserU_ZR_BisDat AS [" & prefix & ".HptUserU_ZR_BisDat], ")
            tmpSb.Append(prefix & ".HptUserU_Tage AS [" & prefix & ".HptUserU_Tage], ")
            tmpSb.Append(prefix & ".HptUserU_Bemerkung AS [" & prefix & ".HptUserU_Bemerkung], ")

            '** Arbeitszeiten

            tmpSb.Append(prefix & ".HptUserU_Tg_Mo AS [" & prefix & ".HptUserU_Tg_Mo], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Mo_StartZeit AS [" & prefix & ".HptUserU_Tg_Mo_StartZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Mo_EndZeit AS [" & prefix & ".HptUserU_Tg_Mo_EndZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Mo_Pause AS [" & prefix & ".HptUserU_Tg_Mo_Pause], ")

            ' Like Monday, each following day (Di, Mi, Do, Fr, Sa, So) adds four columns in the
            ' same order: the day column, then StartZeit, EndZeit and Pause.
            tmpSb.Append(prefix & ".HptUserU_Tg_Di AS [" & prefix & ".HptUserU_Tg_Di], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Di_StartZeit AS [" & prefix & ".HptUserU_Tg_Di_StartZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Di_EndZeit AS [" & prefix & ".HptUserU_Tg_Di_EndZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Di_Pause AS [" & prefix & ".HptUserU_Tg_Di_Pause], ")

            tmpSb.Append(prefix & ".HptUserU_Tg_Mi AS [" & prefix & ".HptUserU_Tg_Mi], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Mi_StartZeit AS [" & prefix & ".HptUserU_Tg_Mi_StartZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Mi_EndZeit AS [" & prefix & ".HptUserU_Tg_Mi_EndZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Mi_Pause AS [" & prefix & ".HptUserU_Tg_Mi_Pause], ")

            tmpSb.Append(prefix & ".HptUserU_Tg_Do AS [" & prefix & ".HptUserU_Tg_Do], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Do_StartZeit AS [" & prefix & ".HptUserU_Tg_Do_StartZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Do_EndZeit AS [" & prefix & ".HptUserU_Tg_Do_EndZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Do_Pause AS [" & prefix & ".HptUserU_Tg_Do_Pause], ")

            tmpSb.Append(prefix & ".HptUserU_Tg_Fr AS [" & prefix & ".HptUserU_Tg_Fr], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Fr_StartZeit AS [" & prefix & ".HptUserU_Tg_Fr_StartZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Fr_EndZeit AS [" & prefix & ".HptUserU_Tg_Fr_EndZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Fr_Pause AS [" & prefix & ".HptUserU_Tg_Fr_Pause], ")

            tmpSb.Append(prefix & ".HptUserU_Tg_Sa AS [" & prefix & ".HptUserU_Tg_Sa], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Sa_StartZeit AS [" & prefix & ".HptUserU_Tg_Sa_StartZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Sa_EndZeit AS [" & prefix & ".HptUserU_Tg_Sa_EndZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_Sa_Pause AS [" & prefix & ".HptUserU_Tg_Sa_Pause], ")

            tmpSb.Append(prefix & ".HptUserU_Tg_So AS [" & prefix & ".HptUserU_Tg_So], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_So_StartZeit AS [" & prefix & ".HptUserU_Tg_So_StartZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_So_EndZeit AS [" & prefix & ".HptUserU_Tg_So_EndZeit], ")
            tmpSb.Append(prefix & ".HptUserU_Tg_So_Pause AS [" & prefix & ".HptUserU_Tg_So_Pause], ")

            '** Arbeitszeiten Ende

            tmpSb.Append(prefix & ".HptUserU_Tage_RestVorErsterZR AS [" & prefix & ".HptUserU_Tage_RestVorErsterZR], ")
            tmpSb.Append(prefix & ".HptUserU_Tage_Zusatz AS [" & prefix & ".HptUserU_Tage_Zusatz], ")

            tmpSb.Append(prefix & ".HptUserU_UeberStd AS [" & prefix & ".HptUserU_UeberStd], ")
            tmpSb.Append(prefix & ".HptUserU_UeberStd_AbMin AS [" & prefix & ".HptUserU_UeberStd_AbMin], ")

            tmpSb.Append(prefix & ".HptUserU_FehlZt AS [" & prefix & ".HptUserU_FehlZt], ")

            Return tmpSb.ToString

        End Function

        ''' <summary>
        ''' Returns this block's columns, followed by clsSaveInfo's columns under the same prefix
        ''' when getSaveInfo is True. When it is False, the second append adds an empty string.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String

            Dim tmpSb As New System.Text.StringBuilder

            tmpSb.Append(getSqlFieldsString(prefix))
            tmpSb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpSb.ToString

        End Function

        ''' <summary>
        ''' Joins the holiday entitlement rows whose HptUserU_HptIdKey equals tmpSourceIdField, then
        ''' adds the save-info joins when requested.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getCostCentre As Boolean, getCustomsTariffNumber As Boolean, _
                                                             getSalesTax As Boolean, getQuantityUnit As Boolean, getProducer As Boolean, getProducerState As Boolean, getSaveInfo As Boolean) As String
            Dim tmpSb As New System.Text.StringBuilder

            ' The LoeschDat IS NULL test sits in the ON clause rather than in a WHERE clause. Rows
            ' with LoeschDat set are therefore left out of the join, while the source row is still
            ' returned with null columns for this block.
            tmpSb.Append("LEFT JOIN C_HauptUserUrlaubAnspruch AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptUserU_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")

            ' Chains the save-info joins onto the alias just introduced, so their Neu and Ae
            ' aliases derive from the same prefix.
            tmpSb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpSb.ToString

        End Function

        ''' <summary>
        ''' Returns either both A_Haupt joins, aliased prefix &amp; "Neu" and prefix &amp; "Ae", or
        ''' an empty string when getSaveInfo is False. With prefix "U" the aliases are UNeu and UAe.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String

            Dim tmpSb As New System.Text.StringBuilder
            'Benutzer NeuHpt und AeHpt können auch Null sein, weil der Urlaubsanspruch vor dem Benutzer erstellt werden kann.
            tmpSb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                                         "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpSb.ToString

        End Function

        ''' <summary>
        ''' Returns the same table name that getSqlBlockCompleteJoinString joins under prefix. It
        ''' has no As clause, so it yields Object.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptUserUrlaubAnspruch"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptUserU_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "clsUserResponsibleArticleType"

    ''' <summary>
    ''' Class der MainUserResponsibeArcticleType
    ''' </summary>
    ''' <remarks></remarks>
    Public Class clsMainUserResponsibleArticleType
        Implements ICloneable
        ''' <summary>
        ''' Links one main record, through MainIdKey, to one type held in clsArticleType. The nested
        ''' type is created along with the instance and is deep-copied by Clone.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1

        Public clsArticleType As New clsMainType

        Public clsSaveInfo As clsSaveInfo


        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim tmpClone As New clsMainUserResponsibleArticleType

            tmpClone.IdKey = IdKey
            tmpClone.MainIdKey = MainIdKey
            tmpClone.clsArticleType = clsArticleType.Clone
            tmpClone.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return tmpClone

        End Function

        ''' <summary>
        ''' Lists three columns aliased as [prefix.column]. As with the other field builders, every
        ''' entry ends in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpSb As New System.Text.StringBuilder

            tmpSb.Append(prefix & ".HptSubHptArt_IdKey AS [" & prefix & ".HptSubHptArt_IdKey], ")
            tmpSb.Append(prefix & ".HptSubHptArt_HptIdKey AS [" & prefix & ".HptSubHptArt_HptIdKey], ")
            tmpSb.Append(prefix & ".HptSubHptArt_HptArtIdKey AS [" & prefix & ".HptSubHptArt_HptArtIdKey], ")

            Return tmpSb.ToString

        End Function

        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String

            Dim tmpSb As New System.Text.StringBuilder

            tmpSb.Append(getSqlFieldsString(prefix))
            ' The type's columns use prefix & "HptArt" as their table alias, which is the alias
            ' that getSqlBlockJoinString gives the A_HauptArt join. For prefix "R" that alias is
            ' RHptArt.
            tmpSb.Append(clsMainType.getSqlFieldsString(prefix & "HptArt"))
            tmpSb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpSb.ToString

        End Function

        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getCostCentre As Boolean, getCustomsTariffNumber As Boolean, _
                                                             getSalesTax As Boolean, getQuantityUnit As Boolean, getProducer As Boolean, getProducerState As Boolean, getSaveInfo As Boolean) As String
            Dim tmpSb As New System.Text.StringBuilder

            ' The join matches on HptSubHptArt_HptIdKey, so one source row can come back once per
            ' linked type. Rows with LoeschDat set are excluded inside the ON clause, which keeps
            ' the source row.
            tmpSb.Append("LEFT JOIN C_HauptSubHauptArt AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptSubHptArt_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")

            tmpSb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpSb.ToString

        End Function

        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String

            Dim tmpSb As New System.Text.StringBuilder

            ' The A_HauptArt join is always added, unlike the save-info joins. It matches only
            ' types with HptArt_KngArt = 1 and no LoeschDat; a link to any other type keeps its
            ' row but gets null type columns.
            tmpSb.Append("LEFT JOIN A_HauptArt AS " & prefix & "HptArt ON " & prefix & ".HptSubHptArt_HptArtIdKey = " & prefix & "HptArt.HptArt_IdKey AND " & prefix & "HptArt.HptArt_KngArt = 1 AND " &
                         prefix & "HptArt.LoeschDat IS NULL ")

            ' These are the same optional save-info joins that clsMainUserEmploymentInfo builds,
            ' here derived from this block's alias.
            tmpSb.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                                         "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            Return tmpSb.ToString

        End Function

        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptSubHauptArt"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptSubHptArt_IdKey"
            End Get
        End Property

    End Class
#End Region

#Region "clsMainPaper"
    ''' <summary>
    ''' A flat set of auto-properties. Clone copies all eight of them, each a number, string or
    ''' Boolean, so the copy is independent of the source.
    ''' </summary>
    Public Class clsMainPaperShortInfo
        Implements ICloneable
        Public Property Main_IdKey As Long = -1
        Public Property Main_MatchCode As String = String.Empty
        Public Property Main_HasLogo As Boolean = False
        Public Property Document_IdKey As Long = -1
        Public Property Document_Name As String = String.Empty
        Public Property Document_Info As String = String.Empty
        Public Property Document_HasFile As Boolean = False
        Public Property Document_Url As String = String.Empty

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMainPaperShortInfo

            tmpClone.Main_IdKey = Main_IdKey
            tmpClone.Main_MatchCode = Main_MatchCode
            tmpClone.Main_HasLogo = Main_HasLogo
            tmpClone.Document_IdKey = Document_IdKey
            tmpClone.Document_Name = Document_Name
            tmpClone.Document_Info = Document_Info
            tmpClone.Document_Url = Document_Url
            tmpClone.Document_HasFile = Document_HasFile

            Return tmpClone

        End Function
    End Class


    ''' <summary>
    ''' Laied die Kopfdaten auf
    ''' </summary>
    ''' <remarks></remarks>
    Partial Public Class clsMainPaper
        Implements ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public PaperName As String = ""
        Public PaperDescription As String = ""
        ''' <summary>
        ''' Has no initializer, so it stays Nothing until assigned. Both Equals and Input handle
        ''' that case.
        ''' </summary>
        Public PaperOriginal As Byte()
        Public URL As String = ""
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' The result starts as whether obj is a clsMainPaper, which is False for Nothing or any
        ''' other type, and any differing field clears it; all seven fields are checked without
        ''' stopping early. The keys are boxed and compared by value, and the strings go through
        ''' String.Equals, under which Nothing and "" differ. PaperOriginal goes through
        ''' Object.Equals, which compares arrays by reference, so two arrays holding the same bytes
        ''' are unequal unless they are the same instance. clsSaveInfo relies on its own Equals.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean

            Dim tmpResult As Boolean = TypeOf obj Is clsMainPaper

            If obj IsNot Nothing AndAlso TypeOf obj Is clsMainPaper Then
                Dim tmpObj As clsMainPaper = obj
                If Not Object.Equals(tmpObj.IdKey, IdKey) Then
                    tmpResult = False
                End If
                If Not Object.Equals(tmpObj.MainIdKey, MainIdKey) Then
                    tmpResult = False
                End If
                If Not String.Equals(tmpObj.PaperName, PaperName) Then
                    tmpResult = False
                End If
                If Not String.Equals(tmpObj.PaperDescription, PaperDescription) Then
                    tmpResult = False
                End If
                If Not Object.Equals(tmpObj.PaperOriginal, PaperOriginal) Then
                    tmpResult = False
                End If
                If Not String.Equals(tmpObj.URL, URL) Then
                    tmpResult = False
                End If
                If Not Object.Equals(tmpObj.clsSaveInfo, clsSaveInfo) Then
                    tmpResult = False
                End If

            End If

            Return tmpResult

        End Function

        ''' <summary>
        ''' Prüft, ob per Eingabe etwaige Daten übergeben worden.
        ''' </summary>
        ''' <returns></returns>
        Public ReadOnly Property Input As Boolean
            Get
                ' Or evaluates every operand, so PaperName.Trim runs even when IdKey > 0, and
                ' PaperName must not be Nothing. Example: IdKey -1, PaperName "  " and an empty
                ' PaperOriginal give False, because Trim leaves length 0. The same object with a
                ' 3-byte PaperOriginal gives True.
                Return IdKey > 0 Or PaperName.Trim.Length > 0 Or (PaperOriginal IsNot Nothing AndAlso PaperOriginal.Length > 0)
            End Get
        End Property

    End Class

#End Region


End Class
