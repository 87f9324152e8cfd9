' Carries four sized avatar URLs that Newtonsoft.Json binds from JSON.
Imports Newtonsoft.Json

Namespace CSInterface.DORLAZA.Jira

    Public Class clsAvatarUrls
        ''' <summary>
        ''' JSON keys such as "16x16" are not valid identifiers, so attributes map them.
        ''' </summary>
        <JsonProperty(PropertyName:="16x16")>
        Public Property url16 As String
        <JsonProperty(PropertyName:="24x24")>
        Public Property url24 As String
        <JsonProperty(PropertyName:="32x32")>
        Public Property url32 As String
        <JsonProperty(PropertyName:="48x48")>
        Public Property url48 As String
    End Class

End Namespace
