' Defines the data records that dashboard lists hold, nested in CSStructure: agreements, address
' birthdays, events and positions flagged by quality assurance. Every type that implements
' iDashboardEntry answers IsLower, IsUpper and IsEqual only against an item of its own concrete
' type, and returns False for Nothing or any other type. Ordering uses a per-type key: creation
' date for agreements, days until the next birthday for birthdays, and start date for events.
' Equality uses a single id key. Clone builds a new instance and copies the values over,
' duplicating image byte arrays rather than sharing them.
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports CSStyle
Imports Newtonsoft.Json


Partial Public Class CSStructure


#Region "Agreement"

    Partial Public Class clsAgreementEntry
        Implements ICloneable, iMain_Customer, iDashboardEntry, Statistic.iAgreementBilling

        Property AgreementIdKey As Long
        Property Name As String
        Property IsUpSelling As Boolean

        ''' <summary>
        ''' Aus dem UpSelliging entstehender Counter. Wird angehangen. UP1_A001
        ''' </summary>
        Property UpSellingCounter As Integer = 0

        Property CreaterMatchCode As String
        Property CreaterDate As Date
        Property InsertDate As Date?

        Property Infomation As String
        Property Number As String

        Property Main_MatchCode As String Implements iMain_Customer.Main_MatchCode
        Property Main_Number As String

        Private _MainIdKey As Long
        Property Main_IdKey As Long Implements iMain_Customer.Main_IdKey
            Get
                Return _MainIdKey
            End Get
            Set(value As Long)
                _MainIdKey = value
            End Set
        End Property

        ''' <summary>
        ''' New agreements are tied to a customer unless a caller sets another display key.
        ''' </summary>
        Property Main_DisplayKey As enumMainDisplayKey = enumMainDisplayKey.Customer

        Property [Object] As String
        Property [Partner] As String

        Property SetAsFreeAt As Date?
        Property SetAtFreeFromMatchCode As String
        Property SetAsEditAt As Date?
        Property SetAtEditFromMatchCode As String

        ''' <summary>
        ''' Matcode Mitarbeiter welcher den Vertrag betreut und die Ansprechperson für 
        ''' Kunden und andere Verantwortliche ist
        ''' </summary>
        Property Agent1_MatchCode As String
        ''' <summary>
        ''' Matcode Mitarbeiter welcher als weiterer Vertreter für den Vertrag können
        ''' keine Ansprechperson für KUnden und andere Verantwortliche
        ''' </summary>
        Property Agent3_MatchCode As String

        ''' <summary>
        ''' Starts at none until a caller assigns a status.
        ''' </summary>
        Property State As enumStatus = enumStatus.none
        Property BillingMode As enumBillingMode Implements Statistic.iAgreementBilling.BillingMode
        Property AgreementMode As enumAgreementMode Implements Statistic.iAgreementBilling.AgreementMode
        Property RunTime As Integer Implements Statistic.iAgreementBilling.RunTime
        Property BillingCounts As Integer Implements Statistic.iAgreementBilling.BillingCounts

        Property FullSales As Decimal Implements Statistic.iAgreementBilling.FullSales
        Property MonthSales As Decimal Implements Statistic.iAgreementBilling.MonthSales
        Property YearSales As Decimal Implements Statistic.iAgreementBilling.YearSales

        Property PositionFullSales As Decimal Implements Statistic.iAgreementBilling.PositionFullSales

        ''' <summary>
        ''' The stop info defaults to Nothing, while the storno info and processed texts below
        ''' default to an empty string, so emptiness checks must handle both forms.
        ''' </summary>
        Property LockInfoProvision_Stop As Boolean = False
        Property LockInfoProvision_Stop_Date As Date?
        Property LockInfoProvision_Stop_Info As String = Nothing

        Property LockInfoProvision_Storno As Boolean = False
        Property LockInfoProvision_Storno_Date As Date?
        Property LockInfoProvision_Storno_Info As String = String.Empty
        Property LockInfoProvision_Storno_Processed As String = String.Empty

        ''' <summary>
        ''' Initialised inline, so a freshly constructed entry has an empty list rather than
        ''' Nothing.
        ''' </summary>
        Property OtherCustomers As New List(Of clsCustomerEntry)

        ''' <summary>
        ''' Generic copy that lets a derived type get an instance of itself with every agreement
        ''' field filled. The New constraint allows construction, and the clsAgreementEntry
        ''' constraint makes the base properties assignable. Only members declared on
        ''' clsAgreementEntry are copied here, so a subclass must set its own extra members after
        ''' calling this. Strings and dates are assigned directly, and the customer list goes
        ''' through CloneListOrNull.
        ''' </summary>
        Public Function CloneOfT(Of T As {clsAgreementEntry, New})() As T
            CloneOfT = New T
            CloneOfT.AgreementIdKey = AgreementIdKey
            CloneOfT.Name = Name
            CloneOfT.UpSellingCounter = UpSellingCounter

            CloneOfT.IsUpSelling = IsUpSelling
            CloneOfT.CreaterDate = CreaterDate
            CloneOfT.CreaterMatchCode = CreaterMatchCode
            CloneOfT.Infomation = Infomation
            CloneOfT.Number = Number

            CloneOfT.Main_IdKey = Main_IdKey
            CloneOfT.Main_DisplayKey = Main_DisplayKey
            CloneOfT.Main_Number = Main_Number
            CloneOfT.Object = [Object]
            CloneOfT.Partner = Partner
            CloneOfT.Main_MatchCode = Main_MatchCode

            CloneOfT.LockInfoProvision_Stop = LockInfoProvision_Stop
            CloneOfT.LockInfoProvision_Stop_Date = LockInfoProvision_Stop_Date
            CloneOfT.LockInfoProvision_Stop_Info = LockInfoProvision_Stop_Info

            CloneOfT.LockInfoProvision_Storno = LockInfoProvision_Storno
            CloneOfT.LockInfoProvision_Storno_Date = LockInfoProvision_Storno_Date
            CloneOfT.LockInfoProvision_Storno_Info = LockInfoProvision_Storno_Info
            CloneOfT.LockInfoProvision_Storno_Processed = LockInfoProvision_Storno_Processed

            CloneOfT.SetAsEditAt = SetAsEditAt
            CloneOfT.SetAsFreeAt = SetAsFreeAt
            CloneOfT.SetAtEditFromMatchCode = SetAtEditFromMatchCode
            CloneOfT.SetAtFreeFromMatchCode = SetAtFreeFromMatchCode

            CloneOfT.Agent1_MatchCode = Agent1_MatchCode
            CloneOfT.Agent3_MatchCode = Agent3_MatchCode

            CloneOfT.AgreementMode = AgreementMode
            CloneOfT.BillingCounts = BillingCounts
            CloneOfT.BillingMode = BillingMode
            CloneOfT.FullSales = FullSales
            CloneOfT.MonthSales = MonthSales
            CloneOfT.PositionFullSales = PositionFullSales
            CloneOfT.RunTime = RunTime
            CloneOfT.YearSales = YearSales
            CloneOfT.InsertDate = InsertDate
            CloneOfT.OtherCustomers = OtherCustomers.CloneListOrNull
        End Function

        ''' <summary>
        ''' Overridable so that a derived type can return CloneOfT of its own type instead of a
        ''' plain clsAgreementEntry.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Clone = CloneOfT(Of clsAgreementEntry)()
        End Function

        ''' <summary>
        ''' Ordering comes from the CreaterDate extension comparison. The type check keeps
        ''' agreements from being ordered against other dashboard entries.
        ''' </summary>
        Public Overridable Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            If Item IsNot Nothing AndAlso TypeOf Item Is clsAgreementEntry Then
                Dim cItem As clsAgreementEntry = CType(Item, clsAgreementEntry)
                Return CreaterDate.IsLower(cItem.CreaterDate)
            Else
                Return False
            End If
        End Function

        Public Overridable Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            If Item IsNot Nothing AndAlso TypeOf Item Is clsAgreementEntry Then
                Dim cItem As clsAgreementEntry = CType(Item, clsAgreementEntry)
                Return CreaterDate.IsUpper(cItem.CreaterDate)
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Identity rests on AgreementIdKey alone. Two entries with the same key but different
        ''' names or sales count as equal.
        ''' </summary>
        Public Overridable Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item IsNot Nothing AndAlso TypeOf Item Is clsAgreementEntry Then
                Dim cItem As clsAgreementEntry = CType(Item, clsAgreementEntry)
                Return AgreementIdKey = cItem.AgreementIdKey
            Else
                Return False
            End If
        End Function

    End Class


#End Region



#Region "for Dashboard"

    ''' <summary>
    ''' Adress_Birthday_Entry benötigt AddressIdKey und Adress_Identifier, um einen
    ''' Adressentry aus dem CustomerEntry, auswerten zu können, wenn diese diese
    ''' Infos noch vorhanden sind.
    ''' Da Adress_Birthday_Entry später auch für Mitarbeiter oder andere Bezugsobjekte
    ''' genutzt wird, kann es zu beziebung gesetzt werden aber es muss nicht.
    ''' </summary>
    ''' <remarks></remarks>
    Public Class clsAddressBirthdayEntry
        Implements ICloneable, iDashboardEntry

        Property MainIdKey As Long
        ''' <summary>
        ''' sollte später auch für Mitarbeiter, Insurance oder Other ... gehen
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Main_DisplayKey As enumMainDisplayKey = enumMainDisplayKey.None

        Property AddressIdKey As Long
        Property Adress_Identifier As enumAddressIdentifier = enumAddressIdentifier.None
        Property AdditionalIdKey As Long

        Property Caption As String
        Property Birthday As Date
        Property Matchcode As String

        Property ImageAsByteArray As Byte()

        ''' <summary>
        ''' Direkt setzbar
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Property DayRangeInPast As Integer = 0 ' Tage in die Vergangenheit

        ''' <summary>
        ''' Moves the birthday into the current year, or to March 1 when it is February 29 and the
        ''' current year is not a leap year. It then moves the date one year ahead if it lies before
        ''' a cutoff. The cutoff is today minus the absolute value of DayRangeInPast, because a
        ''' positive range is multiplied by -1 and a negative range is used as it is. Example: today
        ''' is 2024-06-10 and the birthday is 1980-06-05. With a range of 7 the cutoff is
        ''' 2024-06-03, so 2024-06-05 is kept. With a range of 0 the cutoff is 2024-06-10, so the
        ''' result is 2025-06-05.
        ''' </summary>
        Public ReadOnly Property NextBirthdayDate As Date
            Get
                '2021.11.15 Anpassung um auch mit der alten Berechnung die Tage in die Vergangenheit nach Große 0 anzeigen zu können mit verringertem Datum
                Dim retVal = If(DateTime.IsLeapYear(Now.Year) = False And
                Birthday.Month = 2 And
                Birthday.Day = 29,
                    New Date(Now.Year, 3, 1),
                    New Date(Now.Year, Birthday.Month, Birthday.Day))
                ' AddYears on a February 29 date in a leap year gives February 28 of the next
                ' year, because .NET clamps the day.
                Return If(retVal.Date < Now.Date.AddDays((If(DayRangeInPast > 0, -1, 1) * DayRangeInPast)), retVal.AddYears(1), retVal)
            End Get
        End Property

        ''' <summary>
        ''' Counts days from today's midnight to NextBirthdayDate. The result is negative for a
        ''' birthday still inside the past range: in the range 7 example above it is -5. The Double
        ''' from TotalDays is narrowed to Int16, which holds the at most one-year span.
        ''' </summary>
        Public ReadOnly Property DaysUntilNextBirthday As Int16
            Get
                Dim BirthdaySwap = NextBirthdayDate
                Return BirthdaySwap.Subtract(New Date(Now.Year, Now.Month, Now.Day)).TotalDays
            End Get
        End Property

        ''' <summary>
        ''' Gives the age reached at the birthday that NextBirthdayDate returns, not the current
        ''' age. Born 1980 with a next birthday in 2025, it gives 45; a past-range birthday in 2024
        ''' gives 44.
        ''' </summary>
        Public ReadOnly Property AgeInYears As Long
            Get
                Return Me.NextBirthdayDate.Year - Me.Birthday.Year
            End Get
        End Property

        ''' <summary>
        ''' The image array is copied through Array.Clone when present, so changing the clone's
        ''' bytes leaves the source untouched. A Nothing image stays Nothing through the
        ''' null-conditional call.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retAddressBirthdayEntry = New clsAddressBirthdayEntry() With {.MainIdKey = Me.MainIdKey,
                                                                              .AddressIdKey = Me.AddressIdKey,
                                                                              .AdditionalIdKey = Me.AdditionalIdKey,
                                                                              .Caption = Me.Caption,
                                                                              .Birthday = Me.Birthday,
                                                                              .Matchcode = Me.Matchcode,
                                                                              .ImageAsByteArray = CType(Me.ImageAsByteArray?.Clone, Byte())}
            Return retAddressBirthdayEntry
        End Function

        ''' <summary>
        ''' The comparison is inverted: an entry counts as lower when its birthday is further away.
        ''' With 10 days against 3 days, the 10-day entry is lower, so sooner birthdays rank higher.
        ''' </summary>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            If Item IsNot Nothing AndAlso TypeOf Item Is clsAddressBirthdayEntry Then
                Dim cItem As clsAddressBirthdayEntry = CType(Item, clsAddressBirthdayEntry)
                Return Me.DaysUntilNextBirthday > cItem.DaysUntilNextBirthday
            Else
                Return False
            End If
        End Function

        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            If Item IsNot Nothing AndAlso TypeOf Item Is clsAddressBirthdayEntry Then
                Dim cItem As clsAddressBirthdayEntry = CType(Item, clsAddressBirthdayEntry)
                Return Me.DaysUntilNextBirthday < cItem.DaysUntilNextBirthday
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Equality uses AdditionalIdKey, not MainIdKey or AddressIdKey, so entries for different
        ''' addresses that share it compare equal.
        ''' </summary>
        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item IsNot Nothing AndAlso TypeOf Item Is clsAddressBirthdayEntry Then
                Dim cItem As clsAddressBirthdayEntry = CType(Item, clsAddressBirthdayEntry)
                Return AdditionalIdKey = cItem.AdditionalIdKey
            Else
                Return False
            End If
        End Function

    End Class

    ''' <summary>
    ''' Mostly public fields, with only Main_DisplayKey as a property. The explicit parameterless
    ''' constructor keeps the object initializer in Clone and New-constrained callers working.
    ''' </summary>
    Public Class clsEventEntry
        Implements ICloneable, iDashboardEntry

        Sub New()

        End Sub

        Public EventIdKey As Long
        ''' <summary>
        ''' Nullable, so an event need not be linked to a main record.
        ''' </summary>
        Public MainIdKey As Long?

        ''' <summary>
        ''' Direkt setzbar
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Main_DisplayKey() As enumMainDisplayKey = enumMainDisplayKey.Customer

        Public Matchcode As String
        Public Caption As String
        ''' <summary>
        ''' Both bounds are nullable. Ordering uses only the start date, and the end date plays no
        ''' part in comparisons.
        ''' </summary>
        Public EventDateStart As Date?
        Public EventDateEnd As Date?

        Public ImageAsByteArray As Byte()

        Public SubImage As String

        Public Sum As Double

        ''' <summary>
        ''' Copies every field. The image byte array is duplicated the same way as in the birthday
        ''' entry, so the two instances never share a buffer.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retEventEntry = New clsEventEntry With {.EventIdKey = Me.EventIdKey,
                .MainIdKey = Me.MainIdKey,
                .Main_DisplayKey = Me.Main_DisplayKey,
                .Matchcode = Me.Matchcode,
                .Caption = Me.Caption,
                .EventDateStart = Me.EventDateStart,
                .EventDateEnd = Me.EventDateEnd,
                .ImageAsByteArray = CType(Me.ImageAsByteArray?.Clone, Byte()),
                .SubImage = Me.SubImage,
                 .Sum = Me.Sum
            }

            Return retEventEntry
        End Function

        ''' <summary>
        ''' Ordering depends on the nullable-date IsLower extension. How a missing start date ranks
        ''' is decided there, not in this class.
        ''' </summary>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            If Item IsNot Nothing AndAlso TypeOf Item Is clsEventEntry Then
                Dim cItem As clsEventEntry = CType(Item, clsEventEntry)
                Return Me.EventDateStart.IsLower(cItem.EventDateStart)
            Else
                Return False
            End If
        End Function

        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            If Item IsNot Nothing AndAlso TypeOf Item Is clsEventEntry Then
                Dim cItem As clsEventEntry = CType(Item, clsEventEntry)
                Return Me.EventDateStart.IsUpper(cItem.EventDateStart)
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Equality is by EventIdKey only. Dates, caption and sum are ignored.
        ''' </summary>
        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item IsNot Nothing AndAlso TypeOf Item Is clsEventEntry Then
                Dim cItem As clsEventEntry = CType(Item, clsEventEntry)
                Return EventIdKey = cItem.EventIdKey
            Else
                Return False
            End If
        End Function

    End Class

#End Region

    Partial Public Class clsFailQualityAssuranceEntry
        Implements iDashboardEntry, ICloneable

        ''' <summary>
        ''' Rechnung oder Angebot (False)?
        ''' </summary>
        Property IsBooking As Boolean
        ''' <summary>
        ''' Die Position welche als Fehler erkannt ist
        ''' </summary>
        Property Position_Idkey As Long
        ''' <summary>
        ''' Quantity on the flagged position. It is separate from Position_QM_Amount, which is
        ''' filled only when QM data exists.
        ''' </summary>
        Property Position_Amount As Double

        ''' <summary>
        ''' Nullable, because a position need not reference an article variant.
        ''' </summary>
        Property Position_ArtVariIdKey As Long?

        ''' <summary>
        ''' Nur wenn vorhanden (Achtung unterscheiden zu DB Feld "Position_QM")
        ''' </summary>
        Property Position_QM As Date?
        ''' <summary>
        ''' Nur wenn vorhanden (Achtung unterscheiden zu DB Feld "Position_QM_Amount")
        ''' </summary>
        Property Position_QM_Amount As Double
        ''' <summary>
        ''' Nur wenn vorhanden (Achtung unterscheiden zu DB Feld "Position_QM_Note")
        ''' </summary>
        Property Position_QM_Note As String

        ''' <summary>
        ''' Article data is carried alongside the position so a dashboard can show it without
        ''' another lookup by Article_IdKey.
        ''' </summary>
        Property Article_IdKey As Long
        Property Article_MatchCode As String
        Property Article_Name1 As String
        Property ArticleVari_MatchCode As String

        ''' <summary>
        ''' Flag for whether the position is marked for QM. The nullable Position_QM date above
        ''' holds the QM date only when one exists.
        ''' </summary>
        Property Position_IsQM As Boolean
    End Class

End Class
