' Carries the criteria for selecting databases: an existence check, a licences-only flag, a
' required status and a list of statuses to exclude.
Namespace DatabaseBasic
    Public Class clsFilter_Database
        Public Property CheckIfExists As Boolean
        Public Property GetOnlyLicences As Boolean
        Public Property DatabaseStatus As enumDatabaseStatus?
        ''' <summary>
        ''' Stays Nothing unless it is assigned directly, because neither constructor sets it.
        ''' </summary>
        Public Property NotState As List(Of enumDatabaseStatus) = Nothing

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Sets the three main criteria in one call and leaves the exclusion list unset.
        ''' </summary>
        Public Sub New(CheckIfExists As Boolean, GetOnlyLicences As Boolean, DatabaseStatus As enumDatabaseStatus?)
            MyBase.New()

            Me.CheckIfExists = CheckIfExists
            Me.GetOnlyLicences = GetOnlyLicences
            Me.DatabaseStatus = DatabaseStatus
        End Sub
    End Class
End Namespace
