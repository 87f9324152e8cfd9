' Models a person's contact and address record with two role-specific sub-records (Agent and
' User), plus a filter object for selecting such records. clsUserData.Clone copies the scalar
' fields directly and gives the copy new sub-records built by clsUserSubData.Clone. Editing the
' copy's Agent or User therefore leaves the original's untouched. clsSaveInfo is replaced by
' whatever its own Clone returns.
Imports JalraTor.Shared.CSStructure.CSStructure

Namespace Excel.User.DORLAZA
    Public Class clsFilter_UserData
        Public Property Department As String = Nothing
        Public Property ProcessBy As String = Nothing
        ''' <summary>
        ''' Nullable, so the filter has three states for the active flag: True, False, or Nothing.
        ''' </summary>
        Public Property MainType_IsActiv As Boolean? = Nothing
        Public Property Kng As enumKng = enumKng.All

    End Class

    Public Class clsUserData
        Implements ICloneable
        Public Property ID As Long
        Public Property MatchCode As String
        Public Property Name1 As String
        Public Property Name2 As String
        Public Property Communication_Mail_Company As String
        Public Property Communication_Mail_Private As String
        Public Property Communication_Tel_Company As String
        Public Property Communication_Tel_Private As String
        ''' <summary>
        ''' Agent and User start as fresh instances, so a new record never has them Nothing unless a
        ''' caller assigns Nothing.
        ''' </summary>
        Public Property Agent As New clsUserSubData
        Public Property User As New clsUserSubData
        Public Property Street As String
        Public Property ZIP As String
        Public Property City As String

        Public Property clsSaveInfo As New clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim N As New clsUserData
            N.ID = Me.ID
            N.MatchCode = Me.MatchCode
            N.Name1 = Me.Name1
            N.Name2 = Me.Name2
            N.Communication_Mail_Company = Me.Communication_Mail_Company
            N.Communication_Mail_Private = Me.Communication_Mail_Private
            N.Communication_Tel_Company = Me.Communication_Tel_Company
            N.Communication_Tel_Private = Me.Communication_Tel_Private
            N.Street = Me.Street
            N.City = Me.City
            N.ZIP = Me.ZIP

            ' The null-conditional calls keep Clone from failing when a sub-record was set to
            ' Nothing. The copy then holds Nothing too, replacing the instance its own initializer
            ' created.
            N.Agent = Me.Agent?.Clone
            N.User = Me.User?.Clone
            N.clsSaveInfo = Me.clsSaveInfo?.Clone
            Return N
        End Function
    End Class

    Public Class clsUserSubData
        Implements ICloneable
        ''' <summary>
        ''' Brackets are required because Is is a Visual Basic keyword.
        ''' </summary>
        Public Property [Is] As Boolean
        Public Property IsActive As Boolean
        Public Property IsProvisionActive As Boolean
        Public Property Department As String
        Public Property WorkType As clsMainAgentAdditionalInfo.enumAgentGroup = clsMainAgentAdditionalInfo.enumAgentGroup.None
        Public Property AgentType As clsMainAgentAdditionalInfo.enumAgentType = clsMainAgentAdditionalInfo.enumAgentType.None
        Public Property MainType_Title As String
        Public Property ProcessBy As String
        Public Property EntryDate As Date?
        Public Property ExitDate As Date?
        Public Property Teamleader1_MatchCode As String
        Public Property Teamleader2_MatchCode As String

        ''' <summary>
        ''' Overridable, but it always constructs a plain clsUserSubData. A derived class that does
        ''' not override it therefore gets a base-typed copy without its extra fields.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Dim N As New clsUserSubData
            N.Is = Me.Is
            N.IsActive = Me.IsActive
            N.ProcessBy = Me.ProcessBy
            N.WorkType = Me.WorkType
            N.AgentType = Me.AgentType
            N.Department = Me.Department
            N.IsProvisionActive = Me.IsProvisionActive
            N.MainType_Title = Me.MainType_Title
            N.Teamleader1_MatchCode = Me.Teamleader1_MatchCode
            N.Teamleader2_MatchCode = Me.Teamleader2_MatchCode
            N.EntryDate = Me.EntryDate
            N.ExitDate = Me.ExitDate
            Return N
        End Function
    End Class

End Namespace
