Namespace DatabaseBasic
    Public Enum enumDatabaseStatus
        ''' <summary>
        ''' -1 lies outside the listed codes 0 to 10, so it cannot collide with a real status.
        ''' </summary>
        Unknow = -1


        ''' <summary>
        ''' 0	ONLINE
        ''' </summary>
        ONLINE = 0

        ''' <summary>
        ''' 1	RESTORING
        ''' </summary>
        RESTORING = 1

        ''' <summary>
        ''' 2	RECOVERING
        ''' </summary>
        RECOVERING = 2

        ''' <summary>
        ''' 3	RECOVERY_PENDING
        ''' </summary>
        RECOVERY_PENDING = 3

        ''' <summary>
        ''' 4	SUSPECT
        ''' </summary>
        SUSPECT = 4

        ''' <summary>
        ''' 5	EMERGENCY
        ''' </summary>
        EMERGENCY = 5

        ''' <summary>
        ''' 6	OFFLINE
        ''' </summary>
        OFFLINE = 6

        ''' <summary>
        ''' 7	COPYING
        ''' </summary>
        COPYING = 7

        ''' <summary>
        ''' 10	OFFLINE_SECONDARY
        ''' </summary>
        OFFLINE_SECONDARY = 10


    End Enum

End Namespace
