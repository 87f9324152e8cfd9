' Holds part of the nested types of CSStructure: sub-provision payment records, birthday entries,
' blacklist entries, mail and workflow settings, and SQL fragment builders for agreement workflow
' data. The payment class turns its payment type into a display title, which ToString and Clone
' build on. The birthday record exposes its one date as both the start and the end of an
' iDateRange. Each settings class copies itself member by member in Clone and hands nested
' settings objects to their own Clone. The agreement workflow class builds a select-list fragment
' and a join fragment that must use the same table aliases.
Imports System.ComponentModel
Imports System.Text
Imports JalraTor.[Shared].SharedStructure.Excel
Imports JalraTor.[Shared].SharedStructure.Excel.Statistic
Imports JalraTor.[Shared].SharedStructure.Calendar.[Date]

Partial Public Class CSStructure

#Region "Subprovisionzahlung"

    ''' <summary>
    ''' Function - GettingSubProvisionPayments - SubFunction: GettingSubProvisionPayments - Abrechnungsdetails
    ''' </summary>
    Partial Class clsAgreementSubProvisionPayment
        Implements ICloneable, iDateRange, iDatabaseItem, INotifyPropertyChanged

#Region "Privat"

#If False Then ' A repeat of members that this class holds elsewhere: left out of the build.
        Private _dbTableName As String
        Private _dbPrimaryFieldName As String
#End If
        ''' <summary>
        ''' The base payment key and the base payment object are stored apart. Nothing here keeps
        ''' them in step, so a caller that sets one must set the other itself; Clone copies both.
        ''' </summary>
        Private _BasePayment_IdKey As Long?
        Private _BasePayment As clsAgreementSubProvisionPayment

#End Region

#Region "öffentlich"

#If False Then ' A repeat of members that this class holds elsewhere: left out of the build.
        Public Property dbTableName As String
            Get
                Return _dbTableName
            End Get
            Set(AutoPropertyValue As String)
                _dbTableName = AutoPropertyValue
            End Set
        End Property

        Public Property dbPrimaryFieldName As String
            Get
                Return _dbPrimaryFieldName
            End Get
            Set(AutoPropertyValue As String)
                _dbPrimaryFieldName = AutoPropertyValue
            End Set
        End Property

#End If
        Public Property BasePayment_IdKey As Long?
            Get
                Return _BasePayment_IdKey
            End Get
            Set(value As Long?)
                _BasePayment_IdKey = value
            End Set
        End Property

        Public Property BasePayment As clsAgreementSubProvisionPayment
            Get
                Return _BasePayment
            End Get
            Set(value As clsAgreementSubProvisionPayment)
                _BasePayment = value
            End Set
        End Property

        ''' <summary>
        ''' Maps PaymentType to a German display title. Only Advance also looks at MainType, so the
        ''' same payment type can show two different titles.
        ''' </summary>
        Public ReadOnly Property PaymentTypeTitle As String
            Get
                Dim mTmpReturn As String = String.Empty
                Select Case PaymentType
                    Case enumAgreementSubProvisionPaymentType.Advance
                        ' An advance that belongs to a team-leader main type is labelled as
                        ' team-leader commission; every other main type gets the plain advance
                        ' title.
                        If MainType = Excel.Statistic.PilotList.enumPilotListMainType.TeamLeader Then
                            mTmpReturn = "Teamleiter-Provision"
                        Else
                            mTmpReturn = "Vorschuss"
                        End If
                    Case enumAgreementSubProvisionPaymentType.Refunds
                        mTmpReturn = "Rückerstattungen"
                    Case enumAgreementSubProvisionPaymentType.Commission
                        mTmpReturn = "Provision"
                    Case enumAgreementSubProvisionPaymentType.AdvanceCompensation
                        mTmpReturn = "Vorschussausgleich"
                    Case enumAgreementSubProvisionPaymentType.SpecialPayment
                        mTmpReturn = "Sonderzahlung"
                    Case enumAgreementSubProvisionPaymentType.Holdback
                        mTmpReturn = "Stornoreserve"
                    Case enumAgreementSubProvisionPaymentType.SpecialAdvance
                        mTmpReturn = "Sonder-Vorschuss"
                    Case enumAgreementSubProvisionPaymentType.ProductionPayment
                        mTmpReturn = "Bonus für Produktions und Pauschale"
                    Case enumAgreementSubProvisionPaymentType.SpecialBoni
                        mTmpReturn = "Sonder Bonus-Zahlungen"
                    Case enumAgreementSubProvisionPaymentType.SpecialBoni_1
                        mTmpReturn = "Bonus 1"
                    Case enumAgreementSubProvisionPaymentType.SpecialBoni_2
                        mTmpReturn = "Bonus 2"
                    Case enumAgreementSubProvisionPaymentType.SpecialBoni_3
                        mTmpReturn = "Bonus 3"
                    Case enumAgreementSubProvisionPaymentType.SpecialMali
                        mTmpReturn = "Teamleiter-Provisionen /- Boni (verdient)"
                    Case enumAgreementSubProvisionPaymentType.CommissionCorrection
                        mTmpReturn = "nachträgliche Provisionskorrekturen"
                    Case enumAgreementSubProvisionPaymentType.CommissionCorrection_1
                        mTmpReturn = "Korrektur 1"
                    Case enumAgreementSubProvisionPaymentType.CommissionCorrection_2
                        mTmpReturn = "Korrektur 2"
                    Case enumAgreementSubProvisionPaymentType.CommissionCorrection_3
                        mTmpReturn = "Korrektur 3"
                    Case enumAgreementSubProvisionPaymentType.AdditionalAdvance
                        mTmpReturn = "Zusatz-Vorschuss"
                    Case enumAgreementSubProvisionPaymentType.SpecialHoldback
                        mTmpReturn = "Sonder-Stornoreserve"
                    Case enumAgreementSubProvisionPaymentType.CommissionStorno
                        mTmpReturn = "Provisionsstorno"
                    Case enumAgreementSubProvisionPaymentType.AdvanceStorno
                        mTmpReturn = "Vorschuss-Abzug"
                    Case enumAgreementSubProvisionPaymentType.ManuallyPaybackValue
                        mTmpReturn = "zurückzuzahlende Vorauszahlungen lfd. Monat (netto)"
                    Case enumAgreementSubProvisionPaymentType.ManuallyOpenPaybackValue
                        mTmpReturn = "noch offene Vorauszahlung (netto) Übertrag nä. Abrechnung"
                    Case enumAgreementSubProvisionPaymentType.SpecialBoniIncentive
                        mTmpReturn = "Sonder-Zahlungen"
                    Case enumAgreementSubProvisionPaymentType.ManuallyPaybackMaliValue
                        mTmpReturn = "Rückforderung Vorauszahlungen lfd. Monat (netto)"
                    Case enumAgreementSubProvisionPaymentType.AdvanceStorno_Holdback
                        mTmpReturn = "Vorschuss-Abzug über die Stornoreserve"
                    Case enumAgreementSubProvisionPaymentType.ProvisionReduction_Advance
                        mTmpReturn = "Vorschuss-Reduktion"
                    Case enumAgreementSubProvisionPaymentType.ProvisionReduction_Provision
                        mTmpReturn = "Provision-Reduktion"
                    Case enumAgreementSubProvisionPaymentType.OnlyNote
                        mTmpReturn = "Info-Text"

                    Case enumAgreementSubProvisionPaymentType.FocusBoni
                        mTmpReturn = "Focusboni"
                    Case enumAgreementSubProvisionPaymentType.FocusBoni_Canceled
                        mTmpReturn = "stornierte Focusboni"
                    Case enumAgreementSubProvisionPaymentType.FocusBoni_Manually
                        mTmpReturn = "Focusbonus-Abzug"
                    Case enumAgreementSubProvisionPaymentType.FocusBoni_ManuallyCanceled
                        mTmpReturn = "stornierter Focusbonus-Abzug"
                    ' Any payment type without a case here stops in the debugger when one is
                    ' attached, then falls through with an empty title. A new enum member
                    ' therefore needs its own case, or it shows an empty title in ToString and the
                    ' UI.
                    Case Else
                        If Debugger.IsAttached Then Debugger.Break()
                End Select

                ' Only the Case Else path leaves this empty.
                Return mTmpReturn
            End Get
        End Property

        ''' <summary>
        ''' Builds a one-line summary for lists and debugging: the date as year-month-day or "- ",
        ''' then the title, the value with a euro sign, and the note in quotes. For example, a
        ''' commission of 12.5 with note "x" gives "&lt;date&gt; Provision 12.5 € "x"". Value uses
        ''' the current culture's default number format.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim mTmpReturn As String = String.Empty
            Try
                Dim sb As New Text.StringBuilder
                ' A missing TargetDate still leaves a placeholder, so the title always starts at
                ' the same field position.
                If TargetDate.HasValue Then
                    sb.AppendFormat("{0:yyyy}-{0:MM}-{0:dd} ", TargetDate.Value)
                Else
                    sb.Append("- ")
                End If
                sb.AppendFormat("{0} {1} € ""{2}""", PaymentTypeTitle, Value, Note)
                mTmpReturn = sb.ToString
            Catch ex As Exception
                ' If any step throws, the summary falls back to the type name from
                ' Object.ToString, so ToString itself never throws.
                mTmpReturn = MyBase.ToString
            End Try
            Return mTmpReturn
        End Function

        ''' <summary>
        ''' Copies this payment into a new instance of T. This lets derived payment types clone into
        ''' their own type through the New constraint. Plain key and enum values are assigned
        ''' directly; Agent, TargetAgent and BasePayment are handed to their own clone calls rather
        ''' than assigned by reference.
        ''' </summary>
        Public Shadows Function Clone(Of T As {clsAgreementSubProvisionPayment, New})() As T
            Dim mTmpReturn As New T

            mTmpReturn.IdKey = Me.IdKey
            mTmpReturn.AgentSubProvisionPayment_IdKey = Me.AgentSubProvisionPayment_IdKey

            mTmpReturn.Agreement_IdKey = Me.Agreement_IdKey

            mTmpReturn.Agent_IdKey = Me.Agent_IdKey

            ' The null-conditional call leaves Agent as Nothing on the copy when the source has
            ' none, instead of throwing.
            mTmpReturn.Agent = Me.Agent?.Clone

            mTmpReturn.TargetDate = Me.TargetDate

            ' Writes the backing fields of Value and Note directly, so any logic in those property
            ' setters does not run for the copy.
            mTmpReturn._Value = Me.Value

            mTmpReturn.PaymentType = Me.PaymentType

            mTmpReturn.MainType = Me.MainType

            mTmpReturn.BasePayment_IdKey = Me.BasePayment_IdKey
            ' CloneOrNull is used because BasePayment may be Nothing; it always produces the base
            ' payment type, even when T is a derived type.
            mTmpReturn.BasePayment = Me.BasePayment.CloneOrNull(Of clsAgreementSubProvisionPayment)

            mTmpReturn.TargetAgent_IdKey = Me.TargetAgent_IdKey
            mTmpReturn.TargetAgentType = Me.TargetAgentType
            mTmpReturn.TargetAgent = Me.TargetAgent?.Clone

            mTmpReturn._Note = Me.Note
            ' The save flag is copied from the field as well, so the copy keeps the same
            ' pending-save state as the source.
            mTmpReturn._DoSave = Me._DoSave

            Return mTmpReturn
        End Function

        ''' <summary>
        ''' The ICloneable entry point always asks for the base type. A derived class that needs its
        ''' own type from Clone() must override this or call Clone(Of T) directly.
        ''' </summary>
        Public Overridable Shadows Function Clone() As Object Implements ICloneable.Clone
            Return Clone(Of clsAgreementSubProvisionPayment)()
        End Function

#End Region

    End Class
#End Region

#Region "Personenverwaltung"

#Region "Geburtstage"

    ''' <summary>
    ''' One person's birthday row, with its keys, name parts, date and an optional icon. It
    ''' implements iDateRange with the birthday as a single-day range.
    ''' </summary>
    Public Class clsBirthdayData
        Implements ICloneable
        Implements iDateRange

#Region "Variablen"

        Public Property Main_IdKey As Long

        Public Property Address_IdKey As Long

        Public Property AddressAddtional_IdKey As Long

        Public Property MatchCode As String

        Public Property LastName As String

        Public Property FirstName As String

        Public Property Birthday As DateTime

        ''' <summary>
        ''' Private, so it is reached only through iDateRange. The getter never returns Nothing, and
        ''' StartDate and EndDate read and write the same Birthday value.
        ''' </summary>
        Private Property __Birthday As DateTime? Implements iDateRange.StartDate, iDateRange.EndDate
            Get
                Return New DateTime?(Me.Birthday)
            End Get
            Set(value As DateTime?)
                ' A Nothing value is ignored and Birthday keeps its old date. An equal date is
                ' skipped, so setting StartDate and EndDate one after the other to the same date
                ' changes Birthday only once.
                If value.HasValue AndAlso Not DateTime.Equals(value.Value, Me.Birthday) Then
                    Me.Birthday = value.Value
                End If
            End Set
        End Property

        Public Property Icon As Byte()

#End Region

#Region "Funktionen"
        ''' <summary>
        ''' Icon starts empty; Clone shares the same byte array with the copy, since only the array
        ''' reference is assigned.
        ''' </summary>
        Public Sub New()
            Icon = Nothing
        End Sub

        ''' <summary>
        ''' Compares two records field by field and stops at the first difference. If either
        ''' argument is Nothing, even when both are, the result is False.
        ''' </summary>
        Public Shared Function IsEqual(Item1 As clsBirthdayData, Item2 As clsBirthdayData)
            Dim mTmpReturn As Boolean = True

            ' Icon is not part of the comparison, so two records that differ only in their icon
            ' count as equal.
            If Not Item1 Is Nothing AndAlso
                Not Item2 Is Nothing Then

                If Not Object.Equals(Item1.Main_IdKey, Item2.Main_IdKey) Then Return False
                If Not Object.Equals(Item1.Address_IdKey, Item2.Address_IdKey) Then Return False
                If Not Object.Equals(Item1.AddressAddtional_IdKey, Item2.AddressAddtional_IdKey) Then Return False
                ' Text fields compare with the current culture and are case-sensitive, so "Meier"
                ' and "meier" differ.
                If Not String.Equals(Item1.MatchCode, Item2.MatchCode, StringComparison.CurrentCulture) Then Return False
                If Not String.Equals(Item1.LastName, Item2.LastName, StringComparison.CurrentCulture) Then Return False
                If Not String.Equals(Item1.FirstName, Item2.FirstName, StringComparison.CurrentCulture) Then Return False

                If Not DateTime.Equals(Item1.Birthday, Item2.Birthday) Then Return False
            Else
                mTmpReturn = False
            End If

            Return mTmpReturn
        End Function

        ''' <summary>
        ''' Picks the display name: "LastName, FirstName" when both are present, otherwise whichever
        ''' one is present, and MatchCode when both are blank or whitespace.
        ''' </summary>
        Public Function GetName() As String
            Dim mHasFirstName As Boolean = Not String.IsNullOrWhiteSpace(Me.FirstName)
            Dim mHasLastName As Boolean = Not String.IsNullOrWhiteSpace(Me.LastName)

            ' Both flags are plain Booleans, so And and AndAlso give the same result here.
            If mHasLastName And mHasFirstName Then
                Return String.Format("{0}, {1}", Me.LastName, Me.FirstName)
            ElseIf mHasLastName Then
                Return Me.LastName
            ElseIf mHasFirstName Then
                Return Me.FirstName
            Else
                Return Me.MatchCode
            End If
        End Function

        ''' <summary>
        ''' DateDiff with DateInterval.Year counts calendar-year boundaries, so the result is
        ''' TargetDate.Year minus Birthday.Year whatever the month and day. A birthday on the last
        ''' day of a year, checked on the first day of the next year, gives 1. The week arguments
        ''' have no effect on a year interval.
        ''' </summary>
        Public Function GetYearCounter(TargetDate As DateTime) As Integer
            Return DateDiff(DateInterval.Year, Me.Birthday, TargetDate, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)
        End Function

        ''' <summary>
        ''' Erzeugen eines Clone-Objektes
        ''' </summary>
        ''' <returns></returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Copies every property into a new record. The values are value types and strings,
            ' except Icon, which stays shared.
            Dim mTmpReturn As New clsBirthdayData

            mTmpReturn.Main_IdKey = Me.Main_IdKey
            mTmpReturn.Address_IdKey = Me.Address_IdKey
            mTmpReturn.AddressAddtional_IdKey = Me.AddressAddtional_IdKey
            mTmpReturn.MatchCode = Me.MatchCode
            mTmpReturn.LastName = Me.LastName
            mTmpReturn.FirstName = Me.FirstName

            mTmpReturn.Birthday = Me.Birthday

            mTmpReturn.Icon = Me.Icon

            Return mTmpReturn
        End Function
#End Region

    End Class

#End Region

#End Region

#Region "Benutzerverwaltung"

    ''' <summary>
    ''' Serializable entry holding a server, an optional port, a license string and an e-mail
    ''' address. Nothing in this class checks the values.
    ''' </summary>
    <Serializable>
    Class clsBlacklistItem
        Implements ICloneable

#Region "Variablen"

        Public Property Server As String

        Public Property Port As Long?

        Public Property License As String

        Public Property EMailAddress As String

#End Region

#Region "funktionen"

        ''' <summary>
        ''' Erzeugen eines Clone-Objektes
        ''' </summary>
        ''' <returns></returns>
        Public Function Clone() As Object Implements ICloneable.Clone

            ' All four members are strings or a nullable number, so the copy does not share
            ' anything that can change.
            Return New clsBlacklistItem With {
                .Server = Me.Server,
                .Port = Me.Port,
                .License = Me.License,
                .EMailAddress = Me.EMailAddress
            }

        End Function

#End Region

    End Class

#End Region

#Region "Nachbearbeitung"


#Region "Rechnungsnachfassung"
    ''' <summary>
    ''' Holds the invoicing settings: the input and template objects, the event type, the SMTP
    ''' settings and two flags, each created at construction so none starts as Nothing.
    ''' </summary>
    Public Class clsDefaultInvoicing
        Implements ICloneable

        Public clsDefaultInput_Mail As clsDefaultInvoicingInput = New clsDefaultInvoicingInput
        Public clsDefaultInput_Mail_clsMailTemplate As clsMailTemplate = New clsMailTemplate
        Public DefaultInput_Mail_EventCopy As Boolean = False
        Public clsDefaultInput_Mail_EventType As clsEventType = New clsEventType
        Public clsDefaultInput_Mail_clsSMTPMailAdjustment As clsSMTPMailAdjustment = New clsSMTPMailAdjustment

        Public MailsSummarize As Boolean = False

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim mTmpReturn = New clsDefaultInvoicing

            ' Each nested object is replaced by the result of its own Clone call. A nested field
            ' set to Nothing by a caller makes Clone throw a NullReferenceException.
            mTmpReturn.clsDefaultInput_Mail = Me.clsDefaultInput_Mail.Clone
            mTmpReturn.clsDefaultInput_Mail_clsMailTemplate = Me.clsDefaultInput_Mail_clsMailTemplate.Clone
            mTmpReturn.DefaultInput_Mail_EventCopy = Me.DefaultInput_Mail_EventCopy
            mTmpReturn.clsDefaultInput_Mail_EventType = Me.clsDefaultInput_Mail_EventType.Clone
            mTmpReturn.clsDefaultInput_Mail_clsSMTPMailAdjustment = Me.clsDefaultInput_Mail_clsSMTPMailAdjustment.Clone
            mTmpReturn.MailsSummarize = Me.MailsSummarize

            Return mTmpReturn
        End Function
    End Class
#End Region

    ''' <summary>
    ''' Dunning settings made of the summarize flag and one SMTP settings object.
    ''' </summary>
    Public Class clsWorkflowProgram_Default_Dunning
        Implements ICloneable

        Public MailsSummarize As Boolean = False
        Public clsSMTPMailAdjustment As New clsSMTPMailAdjustment

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim mTmpReturn = New clsWorkflowProgram_Default_Dunning

            ' The SMTP object comes from its own Clone call, so Clone throws if a caller has set
            ' it to Nothing.
            mTmpReturn.clsSMTPMailAdjustment = Me.clsSMTPMailAdjustment.Clone
            mTmpReturn.MailsSummarize = Me.MailsSummarize

            Return mTmpReturn
        End Function
    End Class

    ''' <summary>
    ''' Klasse für automatischen Mailversand
    ''' </summary>
    Public Class clsMailDeliveryAutomatic
        Implements ICloneable

        ''' <summary>
        ''' Chooses the automatic sending mode; None is the default. FixTime and Time are stored as
        ''' given, and no check of the format or range is made here.
        ''' </summary>
        Public MailDeliveryAutomatic As enumMailDeliveryAutomatic = enumMailDeliveryAutomatic.None

        ''' <summary>
        ''' Fixe Zeit zum automatischen Versand
        ''' </summary>
        Public FixTime As String = "00:00"

        ''' <summary>
        ''' konkreter Offset
        ''' </summary>
        Public Time As Int16 = 0

        ''' <summary>
        ''' Created at construction so Clone can call its Clone without a null check.
        ''' </summary>
        Public clsCSDate_Edit As clsCSDate = New clsCSDate

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim mTmpReturn = New clsMailDeliveryAutomatic

            mTmpReturn.MailDeliveryAutomatic = Me.MailDeliveryAutomatic
            mTmpReturn.FixTime = Me.FixTime
            mTmpReturn.Time = Me.Time
            ' The date object comes from its own Clone call, while the mode, time string and
            ' offset are copied as values.
            mTmpReturn.clsCSDate_Edit = Me.clsCSDate_Edit.Clone

            Return mTmpReturn
        End Function

    End Class

    ''' <summary>
    ''' EDI mail settings. Order, delivery and bill each have a clsMailDeliveryAutomatic object and
    ''' a separate enum field of the same type.
    ''' </summary>
    Public Class clsWorkflowProgram_Default_EDI
        Implements ICloneable

        Public clsMailReceiptAdjustment As New clsMailReceiptAdjustment
        Public clsSMTPMailAdjustment As New clsSMTPMailAdjustment
        Public clsMailTemplate As New clsMailTemplate

        Public clsMailDeliveryAutomatic_Order As clsMailDeliveryAutomatic = New clsMailDeliveryAutomatic
        ''' <summary>
        ''' This enum is kept apart from MailDeliveryAutomatic inside the matching object; nothing
        ''' here syncs the two, and Clone copies both.
        ''' </summary>
        Public memMailDeliveryAutomatic_Order As enumMailDeliveryAutomatic = enumMailDeliveryAutomatic.None

        Public clsMailDeliveryAutomatic_Delivery As clsMailDeliveryAutomatic = New clsMailDeliveryAutomatic
        Public memMailDeliveryAutomatic_Delivery As enumMailDeliveryAutomatic = enumMailDeliveryAutomatic.None

        Public clsMailDeliveryAutomatic_Bill As clsMailDeliveryAutomatic = New clsMailDeliveryAutomatic
        Public memMailDeliveryAutomatic_Bill As enumMailDeliveryAutomatic = enumMailDeliveryAutomatic.None


        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim mTmpReturn As New clsWorkflowProgram_Default_EDI

            mTmpReturn.clsSMTPMailAdjustment = Me.clsSMTPMailAdjustment.Clone
            mTmpReturn.clsMailTemplate = Me.clsMailTemplate.Clone
            mTmpReturn.clsMailReceiptAdjustment = Me.clsMailReceiptAdjustment.Clone
            ' Clone returns Object, so each result is cast back with CType before it is assigned
            ' to the typed field.
            mTmpReturn.clsMailDeliveryAutomatic_Order = CType(Me.clsMailDeliveryAutomatic_Order.Clone, clsMailDeliveryAutomatic)
            mTmpReturn.clsMailDeliveryAutomatic_Delivery = CType(Me.clsMailDeliveryAutomatic_Delivery.Clone, clsMailDeliveryAutomatic)
            mTmpReturn.clsMailDeliveryAutomatic_Bill = CType(Me.clsMailDeliveryAutomatic_Bill.Clone, clsMailDeliveryAutomatic)
            mTmpReturn.memMailDeliveryAutomatic_Order = Me.memMailDeliveryAutomatic_Order
            mTmpReturn.memMailDeliveryAutomatic_Delivery = Me.memMailDeliveryAutomatic_Delivery
            mTmpReturn.memMailDeliveryAutomatic_Bill = Me.memMailDeliveryAutomatic_Bill

            Return mTmpReturn
        End Function

    End Class

#End Region

    ''' <summary>
    ''' Klasse für die Workflow-Daten aus Vertragseingängen
    ''' </summary>
    Partial Public Class clsWorkflowProgram_Agreement
        Implements ICloneable

        ''' <summary>
        ''' Starts at -1 until a key is assigned.
        ''' </summary>
        Public IdKey As Long = -1

        Public AutoMailSend As Boolean = False ' speichert die Einstellung im WF, ob Muster nach Vertragseingang automatisch versendet werden sollen.
        Public clsSMTPMailAdjustment_AutoMailSend As New clsSMTPMailAdjustment

        Public DisplaynameRecipient As Int16 = 0 ' Anzeige des Displaynamens des Mailempfängers.
        Public Receiver As Int16 = 1 ' Anzeige des Mailempfängers.

        Public clsReportSelectionMail_IncomingAgreement As New clsReportSelectionMail 'Report-Daten für Vertragseingang

        Public clsReportSelectionMail_AgreementConfirmation As New clsReportSelectionMail 'Report-Daten für Vertragsbestätigung

        ''' <summary>
        ''' Unlike the other members this one is not created at construction, so it may be Nothing.
        ''' </summary>
        Public clsSaveInfo As CSStructure.clsSaveInfo

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim mThisClone As New clsWorkflowProgram_Agreement
            mThisClone.IdKey = Me.IdKey
            mThisClone.AutoMailSend = Me.AutoMailSend
            mThisClone.clsSMTPMailAdjustment_AutoMailSend = Me.clsSMTPMailAdjustment_AutoMailSend.Clone
            mThisClone.DisplaynameRecipient = Me.DisplaynameRecipient
            mThisClone.Receiver = Me.Receiver
            mThisClone.clsReportSelectionMail_IncomingAgreement = Me.clsReportSelectionMail_IncomingAgreement.Clone()
            mThisClone.clsReportSelectionMail_AgreementConfirmation = Me.clsReportSelectionMail_AgreementConfirmation.Clone()


            ' The only member Clone checks for Nothing; a missing save info stays Nothing on the
            ' copy.
            mThisClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)
            Return mThisClone
        End Function

        ''' <summary>
        ''' alle Felder, nach denen gefragt werden kann, im Sql holen
        ''' </summary>
        ''' <param name="tmpPrefixNoPoint"></param>
        ''' <returns></returns>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            ' Builds the select-list columns for the agreement workflow table under the caller's
            ' alias. Each column is aliased as "[prefix.column]", so a prefix of "KPV" gives
            ' "KPV.KonProgVtr_IdKey AS [KPV.KonProgVtr_IdKey]". That keeps same-named columns from
            ' different aliases apart in the result. The text ends with ", ", so more fields must
            ' follow.
            Return tmpPrefixNoPoint & ".KonProgVtr_IdKey AS [" & tmpPrefixNoPoint & ".KonProgVtr_IdKey], " &
                   tmpPrefixNoPoint & ".KonProgVtr_SendMail AS [" & tmpPrefixNoPoint & ".KonProgVtr_SendMail], " &
                   tmpPrefixNoPoint & ".KonProgVtr_EmpfangDisplayName AS [" & tmpPrefixNoPoint & ".KonProgVtr_EmpfangDisplayName], " &
                   tmpPrefixNoPoint & ".KonProgVtr_Empfang_MailAdr AS [" & tmpPrefixNoPoint & ".KonProgVtr_Empfang_MailAdr], " &
                   tmpPrefixNoPoint & ".KonProgVtr_VtrEingang_Mail_MailTxtIdKey AS [" & tmpPrefixNoPoint & ".KonProgVtr_VtrEingang_Mail_MailTxtIdKey], " &
                   tmpPrefixNoPoint & ".KonProgVtr_VtrEingang_Mail_Send AS [" & tmpPrefixNoPoint & ".KonProgVtr_VtrEingang_Mail_Send], " &
                   tmpPrefixNoPoint & ".KonProgVtr_VtrEingang_Mail_KeinReport AS [" & tmpPrefixNoPoint & ".KonProgVtr_VtrEingang_Mail_KeinReport], " &
                   tmpPrefixNoPoint & ".KonProgVtr_VtrEingang_Mail_RepIdKey AS [" & tmpPrefixNoPoint & ".KonProgVtr_VtrEingang_Mail_RepIdKey], " &
                   tmpPrefixNoPoint & ".KonProgVtr_VtrBestaetigung_Mail_MailTxtIdKey AS [" & tmpPrefixNoPoint & ".KonProgVtr_VtrBestaetigung_Mail_MailTxtIdKey], " &
                   tmpPrefixNoPoint & ".KonProgVtr_VtrBestaetigung_Mail_Send AS [" & tmpPrefixNoPoint & ".KonProgVtr_VtrBestaetigung_Mail_Send], " &
                   tmpPrefixNoPoint & ".KonProgVtr_VtrBestaetigung_Mail_KeinReport AS [" & tmpPrefixNoPoint & ".KonProgVtr_VtrBestaetigung_Mail_KeinReport], " &
                   tmpPrefixNoPoint & ".KonProgVtr_VtrBestaetigung_Mail_RepIdKey AS [" & tmpPrefixNoPoint & ".KonProgVtr_VtrBestaetigung_Mail_RepIdKey], "
        End Function

        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            ' Joins the workflow columns with the columns of the SMTP, mail receipt, two mail
            ' templates and two reports. It passes the fixed aliases that getSqlBlockJoinString
            ' declares, so both functions must change together. Save-info columns are added under
            ' the caller's prefix only when getSaveInfo is True.
            Return getSqlFieldsString(tmpPrefixNoPoint) & clsSMTPMailAdjustment.getSqlFieldsString("SMTP") & clsMailReceiptAdjustment.getSqlFieldsString("MailE") &
                   clsMailTemplate.getSqlBlockFieldsString("MailTxt_VtrEingang", False) & clsMailTemplate.getSqlBlockFieldsString("MailTxt_VtrBestaetigung", False) &
                   clsReport.getSqlFieldsString("Rep_VtrEingang", True) & clsReport.getSqlFieldsString("Rep_VtrBestaetigung", True) &
                   If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function

        ''' <summary>
        ''' Join-Block für SendMail, OK, kein mailScript!
        ''' </summary>
        ''' <param name="tmpPrefixNoPoint"></param>
        ''' <param name="MailSource"></param>
        ''' <returns></returns>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, MailSource As enumMailSource, getSaveInfo As Boolean) As String
            ' Builds the FROM-clause joins that match getSqlBlockFieldsString. The caller's query
            ' must already name the workflow table as tmpPrefixNoPoint, because the template,
            ' report and save-info joins refer to its columns.
            Dim mReturn As New StringBuilder
            ' Concatenating the enum inserts its numeric value. LEFT JOIN keeps the main row when
            ' no SMTP or receipt setting exists for this source, and rows with a deletion date are
            ' skipped.
            mReturn.Append("LEFT JOIN A_SMTP AS SMTP ON SMTP.SMTP_Quelle = " & MailSource & " AND SMTP.LoeschDat IS NULL ")
            mReturn.Append("LEFT JOIN A_MailEmpfang AS MailE ON MailE.MailE_Quelle = " & MailSource & " AND MailE.LoeschDat IS NULL ")
            ' The two template joins and the two report joins key on the workflow row's template
            ' and report ids, under the same aliases the field list uses.
            mReturn.Append(clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_VtrEingang", tmpPrefixNoPoint & ".KonProgVtr_VtrEingang_Mail_MailTxtIdKey", False))
            mReturn.Append(clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_VtrBestaetigung", tmpPrefixNoPoint & ".KonProgVtr_VtrBestaetigung_Mail_MailTxtIdKey", False))

            mReturn.Append(clsReport.getSqlBlockCompleteJoinString("Rep_VtrEingang", tmpPrefixNoPoint & ".KonProgVtr_VtrEingang_Mail_RepIdKey", True, False))
            mReturn.Append(clsReport.getSqlBlockCompleteJoinString("Rep_VtrBestaetigung", tmpPrefixNoPoint & ".KonProgVtr_VtrBestaetigung_Mail_RepIdKey", True, False))

            ' Only with getSaveInfo does this join the main table twice, under prefix+"Neu" and
            ' prefix+"Ae" for the creating and changing user keys, skipping rows with a deletion
            ' date. Fields and joins should be built with the same getSaveInfo and prefix.
            mReturn.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                                                   "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", ""))
            ' The shown clauses each end with a space, so the result can be appended directly
            ' before a WHERE clause.
            Return mReturn.ToString
        End Function

    End Class

End Class
