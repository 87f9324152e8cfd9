' Contract with one parameterless Sub, OpenKanban, which returns no value.
Namespace Calendar
    Public Interface iController_Calendar

        Sub OpenKanban()
    End Interface

End Namespace
