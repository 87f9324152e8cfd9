' Holds the data types for a Microsoft Graph integration: connection settings, a cloneable Outlook
' category, meeting sets split by kind, and a container that bundles cost centres, settings,
' agents, associations and meetings. In that container the same agent type is used both as a list
' entry and as the key that maps each agent to its meeting collection.
Imports CSStructure

Namespace CSInterface.MicrosoftGraph

    Public Class clsSettings

        Property AuthMethode As enumAuthMethode = enumAuthMethode.ClientSecretCredential

        ''' <summary>
        ''' Defaults to the "common" tenant, and the client values start as Nothing.
        ''' </summary>
        Property tenantId As String = "common"
        Property clientId As String = Nothing
        Property clientSecret As String = Nothing

        Property TargetUserID As String = Nothing


    End Class

    Public Class clsCategory
        Implements ICloneable

        Public Property ID As String
        Property DisplayName As String
        Property ColorShema As clsOutlookColors.enumOutlookColors?

        ''' <summary>
        ''' Copies all three members into a new instance; the strings are immutable and the nullable
        ''' enum is a value, so the copy shares no mutable state.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Return New clsCategory With {
                .ID = Me.ID,
                .ColorShema = Me.ColorShema,
                .DisplayName = Me.DisplayName
            }
        End Function

    End Class

    Public Class clsMeetingDataCollection

        Property SerienMeeting As IEnumerable(Of Calendar.clsMeeting)
        Property SingleChangedMeetings As IEnumerable(Of Calendar.clsMeeting)
        Property SingleMeetings As IEnumerable(Of Calendar.clsMeeting)
        Property SingleDeleteMeetings As IEnumerable(Of Calendar.clsMeeting)

    End Class

    Public Class clsOfficePortaleSyncData

        ''' <summary>
        ''' The collections are created with each instance, but Settings starts as Nothing.
        ''' </summary>
        Property CostCentre As New List(Of clsCostCentre)

        Property Settings As clsSettings

        Property Agents As New List(Of clsMoreAgentBaseInfo)
        ''' <summary>
        ''' Lookups keyed by clsMain or by agent depend on how those types define equality.
        ''' </summary>
        Property Associations As New Dictionary(Of clsMain, clsMainAssociationAdditionalInfo)
        Property Meetings As New Dictionary(Of clsMoreAgentBaseInfo, clsMeetingDataCollection)
        Property CustomerSubAssociation As New Dictionary(Of Long, List(Of clsMainCustomerSubAssociation))

    End Class


End Namespace
