' Flattens one requesting user's state into a single value type: identity and match code, computer
' and its server TAPI line, current ACD state with its start time, admin flag, outbound group, and
' one TAPI call with its direction, type, partner, hold flag and ACD call and group links.
' AcdStateDate and TapiCallStart are nullable, so a missing time stays distinct from a default
' date, while the Long keys have no such marker and default to 0. As a Structure, it is copied on
' assignment, so changing a copy does not change the original.
Partial Public Class CSStructure
    ' Nicht in DB, nur für SendCtiState
    Public Structure structCtiUserState   ' folgende für Buttonframe der UserControl
        Dim IdKey As Long  ' = RequestorUserIdKey
        Dim ServerDate As Date
        Dim MainIdKey As Long  '' Request-Users MainIDkey
        Dim Matchcode As String  '' Request-Users Matchcode
        Dim ComputerIdKey As Long
        Dim ComputerName As String
        Dim ComputerServerTapiIndex As Long
        Dim ComputerServerTapiNr As String
        Dim AcdStateIdKey As Long
        Dim AcdStateState As enumCti_AcdUserState
        Dim AcdStateDate As Nullable(Of DateTime) ' Ab wann dieser Status besteht
        Dim IsCtiAdmin As Boolean
        Dim OutboundAcdGroupIdKey As Long
        Dim OutboundAcdGroupName As String
        Dim TapiCallIdKey As Long
        Dim TapiCallHandle As Long
        Dim TapiCallDirection As TapiCallDirection
        Dim TapiCallType As TapiCallType
        Dim TapiCallStart As Nullable(Of DateTime)
        Dim TapiCallPartnerName As String
        Dim TapiCallPartnerNr As String
        Dim TapiCallPartnerType As TapiCallPartnerType
        Dim TapiCallPartnerMainIdKey As Long
        Dim TapiCallPartnerAddressIdKey As Long
        Dim TapiCallIsOnHold As Boolean

        Dim TapiCallAcdCallIdKey As Long
        Dim TapiCallAcdGroupIdKey As Long
        Dim TapiCallAcdGroupName As String
    End Structure
End Class
