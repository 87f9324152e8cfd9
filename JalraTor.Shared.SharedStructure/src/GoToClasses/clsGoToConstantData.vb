' Carries a match code, a main display key and a constant type as an iGoTo target; the
' parameterless constructor leaves all three at their defaults.
Imports CSStructure

Namespace GoToClasses
Public Class clsGoToConstantData
Implements iGoTo

    Public Property MatchCode As String
    Public Property MainDisplayKey As CSStructure.enumMainDisplayKey
    Property ConstantType As CSStructure.ConstantEnumeration

    Public Sub New()

    End Sub

    Public Sub New(Matchcode As String, MainDisplayKey As CSStructure.enumMainDisplayKey, ConstantType As CSStructure.ConstantEnumeration)
        Me.MatchCode = Matchcode
        Me.MainDisplayKey = MainDisplayKey
        Me.ConstantType = ConstantType
    End Sub

End Class

End Namespace
