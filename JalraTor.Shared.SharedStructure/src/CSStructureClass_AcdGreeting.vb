' Declares a value type that ties a sound-file key and a call key to greeting start and end times
' and a greeting index.
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class CSStructure
    Public Structure structAcdGreeting
        Dim IdKey As Long
        Dim SoundfileIdKey As Long
        Dim CallIdKey As Long
        Dim StartTimeGreeting As clsCSDate
        Dim EndTimeGreeting As clsCSDate
        Dim GreetingIndex As Long
    End Structure
End Class
