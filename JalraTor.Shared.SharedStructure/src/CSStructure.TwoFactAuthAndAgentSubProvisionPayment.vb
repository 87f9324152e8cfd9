' Holds shared data shapes for two-factor authentication records, requests to open a new document
' in the main form, and agent sub-commission payment periods with their payment totals. The
' two-factor and payment-period classes implement iDatabaseItem and carry their own table name and
' primary key column, so one object describes both a row and where it is stored. clsTwoFactAuth
' covers the serial number, login key and session id members of iTwoFactAuthIdent, so it can be
' passed wherever only the identifying part is needed. The payment-period classes are Serializable
' and clone themselves field by field.
Partial Public Class CSStructure

    ''' <summary>
    ''' Lightweight identifier for a two-factor entry, with no token, verification or notification
    ''' state.
    ''' </summary>
    Public Class clsTwoFactAuthIdent
        Implements iTwoFactAuthIdent

        Public Property SerialNumber As String Implements iTwoFactAuthIdent.SerialNumber
        ''' <summary>
        ''' Identification and ProgramType are not part of iTwoFactAuthIdent, so code that holds
        ''' only the interface sees just the serial number, login key and session id.
        ''' </summary>
        Public Property Identification As String
        Public Property Login_IdKey As Long Implements iTwoFactAuthIdent.Login_IdKey
        Public Property SessionID As String Implements iTwoFactAuthIdent.SessionID
        Public Property ProgramType As enumTwoFactAuthProductType = enumTwoFactAuthProductType.None
    End Class

    ''' <summary>
    ''' Full two-factor record: it adds the token, verification date, notification send details and
    ''' version to the identifying fields.
    ''' </summary>
    Public Class clsTwoFactAuth
        Implements iDatabaseItem
        Implements iTwoFactAuthIdent

        Public Property IdKey As Long Implements iDatabaseItem.IdKey
        Public Property SerialNumber As String = "" Implements iTwoFactAuthIdent.SerialNumber
        Public Property Identification As String = ""
        ''' <summary>
        ''' -1 is the default when no login key has been assigned, since a Long cannot be Nothing.
        ''' </summary>
        Public Property Login_IdKey As Long = -1 Implements iTwoFactAuthIdent.Login_IdKey
        Public Property Token As String = ""
        ''' <summary>
        ''' Nullable dates stay Nothing until the event has happened, so HasValue tells whether
        ''' verification or sending took place.
        ''' </summary>
        Public Property VerifiedDate As Date? = Nothing
        Public Property TwoFactAuthType As enumTwoFactAuthType = enumTwoFactAuthType.None
        ''' <summary>
        ''' The notification fields default to Nothing, while the other strings default to an empty
        ''' string, so a test for a missing value must allow for both.
        ''' </summary>
        Public Property NotificationTarget As String = Nothing
        Public Property NotificationSendDate As Date? = Nothing
        Public Property NotificationSendError As String = Nothing
        Public Property SessionID As String = "" Implements iTwoFactAuthIdent.SessionID
        Public Property ProgramType As enumTwoFactAuthProductType = enumTwoFactAuthProductType.None
        Public Property Version As String = ""

#Region "iDatabaseItem"
        ''' <summary>
        ''' Table and primary key column names that iDatabaseItem exposes for storing this record.
        ''' </summary>
        Public Property dbTableName As String = "D_ZweiFaktorAuthentifizierung" Implements iDatabaseItem.dbTableName
        Public Property dbPrimaryFieldName As String = "ZFA_IdKey" Implements iDatabaseItem.dbPrimaryFieldName
#End Region

    End Class

    Public Class clsMainForm_OpenNewDocument
        Property MainIdKey As Long
        Property SubIdKey As Long

        Property DocumentSource As enumDocumentSource
        Property enumDocumentInputCharacter As enumDocumentInputCharacter
        Property isBooking As Boolean

        Property NewClick As Boolean = False
        Property DocumentPosition As clsPosition() = Nothing
        Property InputSelection As enumDocumentType = enumDocumentType.None


        ''' <summary>
        ''' Neither DoStartNew nor ActionBySave is set by the constructor; callers assign them
        ''' afterwards if needed.
        ''' </summary>
        Property DoStartNew As clsStartNew = Nothing

        Property ActionBySave As Action(Of clsDocument)

        ''' <summary>
        ''' Copies each argument into its property; Me. is needed where a parameter has the same
        ''' name as the property it sets.
        ''' </summary>
        Public Sub New(tmpMainIdKey As Long, tmpSubIdKey As Long, tmpDocumentSource As enumDocumentSource, enumDocumentInputCharacter As enumDocumentInputCharacter, isBooking As Boolean, Optional NewClick As Boolean = False, Optional DocumentPosition As clsPosition() = Nothing, Optional tmpInputSelection As enumDocumentType = enumDocumentType.None)
            MainIdKey = tmpMainIdKey
            SubIdKey = tmpSubIdKey
            DocumentSource = tmpDocumentSource

            Me.enumDocumentInputCharacter = enumDocumentInputCharacter
            Me.isBooking = isBooking

            Me.NewClick = NewClick
            Me.DocumentPosition = DocumentPosition
            Me.InputSelection = tmpInputSelection
        End Sub

        Public Class clsStartNew
            Property DocumentType As enumDocumentType
            Property DocumentLinkCollection As clsDocumentLinkCollection()

            Public Sub New(DocumentType As enumDocumentType, DocumentLinkCollection As clsDocumentLinkCollection())
                Me.DocumentType = DocumentType
                Me.DocumentLinkCollection = DocumentLinkCollection
            End Sub
        End Class

    End Class

    ''' <summary>
    ''' A null key means the new document is not tied to an event or a VoIP call.
    ''' </summary>
    Public Class clsOpenNewEventArgrument
        Property Event_IdKey As Long?
        Property VoIPCall_IdKey As Long?

    End Class

    <Serializable>
    Public Class clsAgentSubProvisionPayment
        Implements ICloneable
        Implements Calendar.Date.iDateRange
        Implements iDatabaseItem

        Public Property IdKey As Long Implements iDatabaseItem.IdKey
        Public Property Agent_IdKey As Long
        Public Property MainType As Excel.Statistic.PilotList.enumPilotListMainType = Excel.Statistic.PilotList.enumPilotListMainType.Agent
        Public Property StartDate As Date? Implements Calendar.Date.iDateRange.StartDate
        Public Property EndDate As Date? Implements Calendar.Date.iDateRange.EndDate

        Public Property dbTableName As String = "B_HauptSubVertreterSubProvisionszahlungen" Implements iDatabaseItem.dbTableName
        Public Property dbPrimaryFieldName As String = "HptSubVtSubPrv_IdKey" Implements iDatabaseItem.dbPrimaryFieldName

        ''' <summary>
        ''' Builds a new instance from the key, agent, dates and main type; the table and key names
        ''' are not copied, so the clone keeps its initializer defaults.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Return New clsAgentSubProvisionPayment With {.IdKey = IdKey,
                                             .Agent_IdKey = Agent_IdKey,
                                             .StartDate = StartDate,
                                             .EndDate = EndDate,
                                             .MainType = MainType}
        End Function

    End Class

    <Serializable>
    Public Class clsAgentSubProvisionPaymentWithSubItems
        Inherits clsAgentSubProvisionPayment

        Public Property Payments As New List(Of clsAgreementSubProvisionPayment)

        ''' <summary>
        ''' Overrides the base Clone so that a call through ICloneable on this type returns the
        ''' subclass with its Payments list passed through CloneListOrNull.
        ''' </summary>
        Public Overrides Function Clone() As Object
            Return New clsAgentSubProvisionPaymentWithSubItems With {.IdKey = IdKey,
                                                                     .Agent_IdKey = Agent_IdKey,
                                                                     .StartDate = StartDate,
                                                                     .EndDate = EndDate,
                                                                     .Payments = Payments.CloneListOrNull,
                                                                     .MainType = MainType}
        End Function
    End Class


    Public Class clsAgreementPaymentsAgent
        Public Property Agent_IdKey As Long
        Public Property Agent_Index As Integer

        ''' <summary>
        ''' Delta is stored separately and is not updated from CalcDelta, so the two can differ.
        ''' </summary>
        Public Property Delta As Decimal = 0

        ''' <summary>
        ''' Credits minus debits, for example Provision 1000 + SpecialPayment 200 +
        ''' CommissionCorrection 50 - CommissionStorno 100 - Advance 300 = 850 when the other
        ''' advances are zero.
        ''' </summary>
        Public ReadOnly Property CalcDelta As Decimal
            Get
                Return Provision + SpecialPayment + CommissionCorrection - CommissionStorno - Advance - AdditionalAdvance - SpecialAdvance
            End Get
        End Property

        Public Property Advance As Decimal = 0
        Public Property Provision As Decimal = 0
        Public Property SpecialPayment As Decimal = 0

        Public Property SpecialAdvance As Decimal = 0
        Public Property CommissionCorrection As Decimal = 0
        Public Property AdditionalAdvance As Decimal = 0

        Public Property CommissionStorno As Decimal = 0

    End Class

    Partial Public Class clsAgreementPayments
        Public Property Agreement_IdKey As Long
        ''' <summary>
        ''' Agent1 stays Nothing until a payment breakdown for an agent has been assigned.
        ''' </summary>
        Public Property Agent1 As clsAgreementPaymentsAgent = Nothing

    End Class

End Class
