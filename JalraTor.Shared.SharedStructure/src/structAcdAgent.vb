Imports System.Drawing
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class CSStructure
    Public Structure structAcdAgent   ' Daten eines Users, die in jedem Phone vorhanden sein müssen, da hier die Agent-Informationen stehen

        Dim MainIdKey As Long
        Dim UserName As String
        Dim AcdAdmin As Boolean
        Dim UserState As enumCti_AcdUserState
        Dim UserStatePointInTime As Nullable(Of DateTime) ' Ab wann dieser Status besteht
        Dim UserStateConnectedPhoneCallIdKey As Long
        ''' <summary>
        ''' Bitmap is a reference type, so copying this structure shares one image, and
        ''' disposing it through one copy affects every copy.
        ''' </summary>
        Dim UserImage As Bitmap
        Dim ComputerIdKey As Long
        Dim ComputerName As String   ' an CtiRequestSendCtiState
        Dim ServerTapiDeviceID As Long   ' an CtiRequestSendCtiState
        Dim DirectDial As String   ' an CtiRequestSendCtiState
        Dim RequestedAt As Nullable(Of DateTime)  ' an CtiRequestSendCtiState
    End Structure
End Class
