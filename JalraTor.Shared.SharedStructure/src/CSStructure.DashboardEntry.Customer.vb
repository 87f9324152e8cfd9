' Defines dashboard row types for customers, contact rhythms and bank connections, plus a minimal
' customer key record, nested inside CSStructure. Each row type gives a field-by-field Clone and
' three comparisons, IsLower, IsUpper and IsEqual, exposed through iDashboardEntry, so a caller
' can order and match rows without knowing the concrete type. Every comparison first checks the
' runtime type of the other item and returns False when it is Nothing or of an unrelated type. The
' contact-rhythm row inherits the customer row, so the customer comparisons also accept it, but
' its own overrides only accept rows of its own type.
Option Strict On
Option Explicit On

Imports Newtonsoft.Json

Partial Public Class CSStructure


    Partial Public Class clsDashboardEntry_ContactRhythmWithCustomer
        Inherits clsDashboardEntry_Customer
        Implements ICloneable, iDashboardEntry


        ''' <summary>
        ''' Creates a new instance and copies the key, open-document, customer, delivery and rhythm
        ''' fields and AgentCounter one by one, without going through the base CloneOf. A property
        ''' added to this class or to its base is only carried into the copy if it is assigned here
        ''' as well.
        ''' </summary>
        Public Overrides Function Clone() As Object Implements ICloneable.Clone

            Dim N As New clsDashboardEntry_ContactRhythmWithCustomer


            N.IdKey = Me.IdKey

            N.Document_CountOpen = Me.Document_CountOpen
            N.Document_FirstDate = Me.Document_FirstDate
            N.Document_FirstIdKey = Me.Document_FirstIdKey
            N.Document_FirstUserIdKey = Me.Document_FirstUserIdKey
            N.Document_FirstUserMatchCode = Me.Document_FirstUserMatchCode

            N.Main_IdKey = Me.Main_IdKey
            N.Main_MatchCode = Me.Main_MatchCode
            N.Main_CustomerState_IdKey = Me.Main_CustomerState_IdKey
            N.Main_CustomerState_MatchCode = Me.Main_CustomerState_MatchCode
            N.Main_CustomerState_NewDat = Me.Main_CustomerState_NewDat
            N.Main_CustomerState_EditDat = Me.Main_CustomerState_EditDat
            N.Main_Name1 = Me.Main_Name1
            N.Main_Name2 = Me.Main_Name2
            N.Main_Name3 = Me.Main_Name3
            N.Main_CustomerNr = Me.Main_CustomerNr
            N.Main_DisplayKey = Me.Main_DisplayKey

            N.Delivery_IdKey = Me.Delivery_IdKey
            N.Delivery_MatchCode = Me.Delivery_MatchCode

            N.NextRhythmDate = Me.NextRhythmDate
            N.LastRhythmDate = Me.LastRhythmDate
            N.RhythmStart = Me.RhythmStart
            N.RhythmDays = Me.RhythmDays

            N.AgentCounter = Me.AgentCounter


            Return N

        End Function


        ''' <summary>
        ''' Orders by OrderDay alone and does not fall back to the base ordering by open-document
        ''' count. Example: OrderDay 3 against 7 returns True here and IsUpper returns False, and
        ''' equal days make both return False. A plain clsDashboardEntry_Customer fails the TypeOf
        ''' test, so against one this returns False, while the base class comparing itself to this
        ''' type still compares by count.
        ''' </summary>
        Public Overrides Function IsLower(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower

            If TypeOf Item Is clsDashboardEntry_ContactRhythmWithCustomer Then

                Dim _I As clsDashboardEntry_ContactRhythmWithCustomer = DirectCast(Item, clsDashboardEntry_ContactRhythmWithCustomer)


                ' Select Case True runs the first Case whose expression is True; with no match
                ' control falls through to Return False.
                Select Case True

                    Case Me.OrderDay < _I.OrderDay
                        Return True

                End Select

            End If


            Return False

        End Function


        Public Overrides Function IsUpper(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper

            If TypeOf Item Is clsDashboardEntry_ContactRhythmWithCustomer Then

                Dim _I As clsDashboardEntry_ContactRhythmWithCustomer = DirectCast(Item, clsDashboardEntry_ContactRhythmWithCustomer)

                Select Case True

                    Case Me.OrderDay > _I.OrderDay
                        Return True

                End Select

            End If


            Return False

        End Function


        ''' <summary>
        ''' Two rows match only when both IdKey and DisplayInPast agree, so the same IdKey shown
        ''' once as past and once as current counts as two distinct rows. Main_IdKey is not compared
        ''' here.
        ''' </summary>
        Public Overrides Function IsEqual(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual

            If TypeOf Item Is clsDashboardEntry_ContactRhythmWithCustomer Then

                Dim _I As clsDashboardEntry_ContactRhythmWithCustomer = DirectCast(Item, clsDashboardEntry_ContactRhythmWithCustomer)

                Select Case True

                    Case Me.IdKey = _I.IdKey AndAlso
                        Me.DisplayInPast = _I.DisplayInPast
                        Return True

                End Select

            End If

            Return False

        End Function

    End Class

    ''' <summary>
    ''' Dashboard row for one customer, carrying customer master data and a summary of its open
    ''' documents; it is ordered by open-document count and identified by customer key.
    ''' </summary>
    Public Class clsDashboardEntry_Customer
        Implements ICloneable, iDashboardEntry

        ''' <summary>
        ''' Nothing assigned to the Long and Integer properties yields 0, and on the nullable
        ''' properties yields no value. The strings start as "" so display code gets empty text,
        ''' except Document_FirstUserMatchCode, which is left as Nothing.
        ''' </summary>
        Public Sub New()

            Me.Main_IdKey = Nothing
            Me.Main_DisplayKey = enumMainDisplayKey.Customer
            Me.Main_MatchCode = ""
            Me.Main_Name1 = ""
            Me.Main_Name2 = ""
            Me.Main_Name3 = ""
            Me.Main_CustomerNr = ""
            Me.Main_CustomerState_IdKey = Nothing
            Me.Main_CustomerState_MatchCode = ""
            Me.Main_CustomerState_NewDat = Nothing
            Me.Main_CustomerState_EditDat = Nothing

            Me.Document_CountOpen = Nothing
            Me.Document_FirstIdKey = Nothing
            Me.Document_FirstDate = Nothing
            Me.Document_FirstUserIdKey = Nothing
            Me.Document_FirstUserMatchCode = Nothing

        End Sub


        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            ' Instantiates exactly this base type, so a subclass that does not override Clone
            ' would get back a plain clsDashboardEntry_Customer.
            Return CloneOf(Of clsDashboardEntry_Customer)()
        End Function

        ''' <summary>
        ''' The New constraint lets the caller pick which subclass to instantiate while this method
        ''' fills in only the fields declared on clsDashboardEntry_Customer. Fields the subclass
        ''' adds keep whatever its constructor sets.
        ''' </summary>
        Public Function CloneOf(Of T As {New, clsDashboardEntry_Customer})() As T
            Dim N As New T

            N.Main_IdKey = Me.Main_IdKey
            N.Main_DisplayKey = Me.Main_DisplayKey
            N.Main_MatchCode = Me.Main_MatchCode
            N.Main_Name1 = Me.Main_Name1
            N.Main_Name2 = Me.Main_Name2
            N.Main_Name3 = Me.Main_Name3
            N.Main_CustomerNr = Me.Main_CustomerNr
            N.Main_CustomerState_IdKey = Me.Main_CustomerState_IdKey
            N.Main_CustomerState_MatchCode = Me.Main_CustomerState_MatchCode
            N.Main_CustomerState_NewDat = Me.Main_CustomerState_NewDat
            N.Main_CustomerState_EditDat = Me.Main_CustomerState_EditDat

            N.Document_CountOpen = Me.Document_CountOpen
            N.Document_FirstIdKey = Me.Document_FirstIdKey
            N.Document_FirstDate = Me.Document_FirstDate
            N.Document_FirstUserIdKey = Me.Document_FirstUserIdKey
            N.Document_FirstUserMatchCode = Me.Document_FirstUserMatchCode

            Return N
        End Function


        ''' <summary>
        ''' Orders by Document_CountOpen. Example: 2 open documents against 5 returns True, and
        ''' IsUpper returns False. Because TypeOf also accepts subclasses, a contact-rhythm row
        ''' passed in is compared by its count as well.
        ''' </summary>
        Public Overridable Function IsLower(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower

            If Item IsNot Nothing Then
                If TypeOf Item Is clsDashboardEntry_Customer Then

                    Dim _I As clsDashboardEntry_Customer = DirectCast(Item, clsDashboardEntry_Customer)

                    Select Case True
                        Case Me.Document_CountOpen < _I.Document_CountOpen

                            Return True

                    End Select

                End If
            End If


            Return False

        End Function


        Public Overridable Function IsUpper(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper

            If Item IsNot Nothing Then
                If TypeOf Item Is clsDashboardEntry_Customer Then

                    Dim _I As clsDashboardEntry_Customer = DirectCast(Item, clsDashboardEntry_Customer)

                    Select Case True
                        Case Me.Document_CountOpen > _I.Document_CountOpen
                            Return True

                    End Select

                End If

            End If

            Return False

        End Function


        ''' <summary>
        ''' Identity is Main_IdKey alone, independent of the counts used for ordering. Two rows with
        ''' the same Main_IdKey but 2 and 5 open documents are therefore equal, while one is still
        ''' lower than the other.
        ''' </summary>
        Public Overridable Function IsEqual(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual

            If Item IsNot Nothing Then
                If TypeOf Item Is clsDashboardEntry_Customer Then

                    Dim _I As clsDashboardEntry_Customer = DirectCast(Item, clsDashboardEntry_Customer)

                    Select Case True
                        Case Me.Main_IdKey = _I.Main_IdKey
                            Return True

                    End Select

                End If

            End If


            Return False

        End Function


        ''' <summary>
        ''' Holds 0 until set, since the constructor assigns Nothing to a non-nullable Long.
        ''' </summary>
        Public Property Main_IdKey As Long
        Public Property Main_DisplayKey As enumMainDisplayKey
        Public Property Main_MatchCode As String
        Public Property Main_Name1 As String
        Public Property Main_Name2 As String
        Public Property Main_Name3 As String
        Public Property Main_CustomerNr As String
        Public Property Main_CustomerState_IdKey As Long?
        Public Property Main_CustomerState_MatchCode As String
        Public Property Main_CustomerState_NewDat As Date?
        Public Property Main_CustomerState_EditDat As Date?

        ''' <summary>
        ''' The sort key for IsLower and IsUpper in this class; it starts at 0.
        ''' </summary>
        Public Property Document_CountOpen As Integer
        Public Property Document_FirstIdKey As Long?
        Public Property Document_FirstDate As Date?
        Public Property Document_FirstUserIdKey As Long?
        Public Property Document_FirstUserMatchCode As String

    End Class


    ''' <summary>
    ''' Minimal customer reference holding only the key and match code required by iMain_Customer.
    ''' Clone copies both properties into a new instance.
    ''' </summary>
    Public Class clsCustomerEntry
        Implements ICloneable, iMain_Customer


        Public Property Main_IdKey As Long Implements iMain_Customer.Main_IdKey
        Public Property Main_MatchCode As String Implements iMain_Customer.Main_MatchCode

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim _Return As New clsCustomerEntry

            _Return.Main_IdKey = Me.Main_IdKey
            _Return.Main_MatchCode = Me.Main_MatchCode


            Return _Return
        End Function

    End Class

    ''' <summary>
    ''' Dashboard row for one bank connection of a customer. It is ordered by CreateDate and
    ''' identified by its own IdKey, while Main_IdKey points to the owning customer.
    ''' </summary>
    Public Class clsDashboardEntry_BankConnection
        Implements ICloneable
        Implements iMain_Customer
        Implements iDashboardEntry


        Public Property IdKey As Long
        Public Property Main_IdKey As Long Implements iMain_Customer.Main_IdKey
        ''' <summary>
        ''' The initializer runs for every new instance, including those made by CloneOf, but
        ''' CloneOf then overwrites the value with the source row's value.
        ''' </summary>
        Public Property Main_DisplayKey As enumMainDisplayKey = enumMainDisplayKey.Customer
        Public Property Main_MatchCode As String Implements iMain_Customer.Main_MatchCode
        Public Property IBAN As String
        Public Property Owner As String
        Public Property Bank As String
        Public Property ProofDate As Date?
        Public Property ProofUserIdKey As Long?
        Public Property ProofUserMatchCode As String
        Public Property CreateDate As Date

        ''' <summary>
        ''' The result is typed Object even though a T is built, so callers must cast it. Fields
        ''' that a subclass of T adds are not copied.
        ''' </summary>
        Public Function CloneOf(Of T As {New, clsDashboardEntry_BankConnection})() As Object
            Dim _Return As New T

            _Return.IdKey = Me.IdKey
            _Return.Main_IdKey = Me.Main_IdKey
            _Return.Main_MatchCode = Me.Main_MatchCode
            _Return.Bank = Me.Bank
            _Return.CreateDate = Me.CreateDate
            _Return.IBAN = Me.IBAN
            _Return.Main_DisplayKey = Me.Main_DisplayKey
            _Return.Owner = Me.Owner
            _Return.ProofDate = Me.ProofDate
            _Return.ProofUserIdKey = Me.ProofUserIdKey
            _Return.ProofUserMatchCode = Me.ProofUserMatchCode

            Return _Return
        End Function

        Function Clone() As Object Implements ICloneable.Clone
            Return CloneOf(Of clsDashboardEntry_BankConnection)()
        End Function


        ''' <summary>
        ''' Delegates the date comparison of CreateDate to CSStructureExtension.IsLower. The row
        ''' order therefore depends entirely on how that helper compares two dates.
        ''' </summary>
        Public Overridable Function IsLower(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower

            If Item IsNot Nothing Then
                If TypeOf Item Is clsDashboardEntry_BankConnection Then

                    Dim _I As clsDashboardEntry_BankConnection = DirectCast(Item, clsDashboardEntry_BankConnection)

                    Select Case True
                        Case CSStructureExtension.IsLower(Me.CreateDate, _I.CreateDate)
                            Return True

                    End Select

                End If

            End If


            Return False

        End Function

        ''' <summary>
        ''' Mirrors IsLower through CSStructureExtension.IsUpper on the same CreateDate values.
        ''' </summary>
        Public Overridable Function IsUpper(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper

            If Item IsNot Nothing Then
                If TypeOf Item Is clsDashboardEntry_BankConnection Then

                    Dim _I As clsDashboardEntry_BankConnection = DirectCast(Item, clsDashboardEntry_BankConnection)

                    Select Case True
                        Case CSStructureExtension.IsUpper(Me.CreateDate, _I.CreateDate)
                            Return True

                    End Select

                End If

            End If


            Return False

        End Function


        ''' <summary>
        ''' Matches on the connection's own IdKey rather than Main_IdKey. As a result, a customer
        ''' with two bank connections yields two rows that are not equal.
        ''' </summary>
        Public Overridable Function IsEqual(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual

            If Item IsNot Nothing Then
                If TypeOf Item Is clsDashboardEntry_BankConnection Then

                    Dim _I As clsDashboardEntry_BankConnection = DirectCast(Item, clsDashboardEntry_BankConnection)

                    Select Case True
                        Case Me.IdKey = _I.IdKey
                            Return True

                    End Select

                End If

            End If


            Return False

        End Function

    End Class

    Partial Public Class clsAgreementEntry
        Implements ICloneable
        Implements iMain_Customer
        Implements iDashboardEntry
        Implements Statistic.iAgreementBilling

    End Class

End Class
