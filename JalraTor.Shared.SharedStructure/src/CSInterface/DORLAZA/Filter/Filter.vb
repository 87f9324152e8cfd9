' Holds optional search criteria for two queries and lets callers check them before use. Every
' date property is a nullable bound that starts empty. IsOkay rejects a range whose start lies
' after its end, and DoFilter tells whether any date bound is set at all, so a caller can validate
' first and then decide whether filtering is needed.
Namespace CSInterface.DORLAZA.Filter

    ''' <summary>
    ''' An optional date window and a tri-state flag, where Nothing in any field means that
    ''' criterion is unused.
    ''' </summary>
    Public Class clsFilter_ArticleNewInserted
        Public Property StartDate As Date? = Nothing
        Public Property EndDate As Date? = Nothing
        Public Property FromServerCreated As Boolean? = Nothing

        ''' <summary>
        ''' Compares only when both bounds are set, so an open-ended range always passes. Equal
        ''' dates also pass because the test is strictly greater: start 5 March and end 1 March
        ''' gives False, while start and end both on 1 March gives True.
        ''' </summary>
        Public Function IsOkay() As Boolean
            Dim success As Boolean = True

            If Me.StartDate.HasValue AndAlso
               Me.EndDate.HasValue AndAlso
               Me.StartDate > Me.EndDate Then

                success = False
            End If

            Return success
        End Function

        ''' <summary>
        ''' True as soon as any of the three fields has a value; FromServerCreated counts even when
        ''' it holds False, because only HasValue is tested.
        ''' </summary>
        Public Function DoFilter() As Boolean
            Dim doFilterResult As Boolean = False

            If Me.StartDate.HasValue Then
                doFilterResult = True
            End If

            If Me.EndDate.HasValue Then
                doFilterResult = True
            End If

            If Me.FromServerCreated.HasValue Then
                doFilterResult = True
            End If

            Return doFilterResult
        End Function

    End Class

    ''' <summary>
    ''' Each pair of properties ending in _Start and _End bounds one date, and the three select
    ''' definitions start as new empty instances rather than Nothing.
    ''' </summary>
    Public Class clsFilter_ExistingCustomers

        Public Property StartDate_Start As Date? = Nothing
        Public Property StartDate_End As Date? = Nothing
        Public Property EndDate_Start As Date? = Nothing
        Public Property EndDate_End As Date? = Nothing
        Public Property SendDateStart_Start As Date? = Nothing
        Public Property SendDateStart_End As Date? = Nothing
        Public Property SendDateEnd_Start As Date? = Nothing
        Public Property SendDateEnd_End As Date? = Nothing

        Public Property AgreementInsertDate_Start As Date? = Nothing
        Public Property AgreementInsertDate_End As Date? = Nothing

        Public Property SegmentFilter As CSStructure.clsSQLSelectDefinition = New CSStructure.clsSQLSelectDefinition
        Public Property AgentsFilter As CSStructure.clsSQLSelectDefinition = New CSStructure.clsSQLSelectDefinition

        ''' <summary>
        ''' if value is NULL then haz keine relevanz die Info game oda eben nicht!
        ''' </summary>
        Public Property IsKeyAccountFilter As CSStructure.clsSQLSelectDefinition = New CSStructure.clsSQLSelectDefinition


        ''' <summary>
        ''' Checks the five date pairs independently and returns False if any single pair is
        ''' inverted; pairs with a missing side are skipped.
        ''' </summary>
        Public Function IsOkay() As Boolean
            Dim success As Boolean = True

            If Me.StartDate_Start.HasValue AndAlso
                   Me.StartDate_End.HasValue AndAlso
                   Me.StartDate_Start > Me.StartDate_End Then

                success = False
            End If

            If Me.EndDate_Start.HasValue AndAlso
                   Me.EndDate_End.HasValue AndAlso
                   Me.EndDate_Start > Me.EndDate_End Then

                success = False
            End If

            If Me.SendDateStart_Start.HasValue AndAlso
                   Me.SendDateStart_End.HasValue AndAlso
                   Me.SendDateStart_Start > Me.SendDateStart_End Then

                success = False
            End If

            If Me.SendDateEnd_Start.HasValue AndAlso
                   Me.SendDateEnd_End.HasValue AndAlso
                   Me.SendDateEnd_Start > Me.SendDateEnd_End Then

                success = False
            End If

            If Me.AgreementInsertDate_Start.HasValue AndAlso
               Me.AgreementInsertDate_End.HasValue AndAlso
               Me.AgreementInsertDate_Start > Me.AgreementInsertDate_End Then

                success = False
            End If

            Return success
        End Function

        ''' <summary>
        ''' Looks only at the ten date bounds; the segment, agent and key-account select definitions
        ''' never change its result, so a filter set only through them reports False.
        ''' </summary>
        Public Function DoFilter() As Boolean
            Dim doFilterResult As Boolean = False

            If Me.StartDate_Start.HasValue Then
                doFilterResult = True
            End If

            If Me.StartDate_End.HasValue Then
                doFilterResult = True
            End If

            If Me.EndDate_Start.HasValue Then
                doFilterResult = True
            End If

            If Me.EndDate_End.HasValue Then
                doFilterResult = True
            End If

            If Me.SendDateStart_Start.HasValue Then
                doFilterResult = True
            End If

            If Me.SendDateStart_End.HasValue Then
                doFilterResult = True
            End If

            If Me.SendDateEnd_Start.HasValue Then
                doFilterResult = True
            End If

            If Me.SendDateEnd_End.HasValue Then
                doFilterResult = True
            End If

            If Me.AgreementInsertDate_Start.HasValue Then
                doFilterResult = True
            End If

            If Me.AgreementInsertDate_End.HasValue Then
                doFilterResult = True
            End If

            Return doFilterResult
        End Function

    End Class

End Namespace
