' Carries a summary of one customer with its assigned user, trade, highest dunning state, open
' task count and last contact. The lock and active flags are nullable, so an unknown value stays
' distinct from False.
Namespace CustomerIndividual.NormeRen
    Public Class clsCurrentCustomer
        Public Property IdKey As Long
        Public Property Name As String
        Public Property User_IdKey As Long?
        Public Property User_Name As String
        Public Property User_State As CSStructure.enumBackofficeUserState? = Nothing
        Public Property DocumentMaxDunningState As CSStructure.enumDocumentBillStatus?
        Public Property Trade_IdKey As Long?
        Public Property Trade_Name As String
        Public Property CurrentState As String
        ''' <summary>
        ''' Not nullable, so a customer with no tasks and one whose count was never set both read 0.
        ''' </summary>
        Public Property OpenTasksCounter As Integer
        Public Property LastContact As DateTime?
        Public Property IsLocked As Boolean?
        Public Property IsActive As Boolean?
        Public Property IsContactLocked As Boolean?


    End Class
End Namespace
