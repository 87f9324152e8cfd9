' Describes one side of a call, which can be an internal user, an address or just a number. It
' builds and caches a display name from whichever identity is present.
Namespace Cti
    Public Class clsCallAgent
        Public Property Nr As String
        Public Property Type As CSStructure.enumCti_TypeOfCaller
        Public Property MainUser_IdKey As Long?
        Public Property MainUser_Name As String
        Public Property Adr_IdKey As Long?
        Public Property Adr_Name1 As String
        Public Property Adr_Name2 As String
        Public Property Adr_Name3 As String
        Public Property Adr_Hpt_MatchCode As String


        ''' <summary>
        ''' Caches the built name. Once it is non-null, later changes to the user or address fields
        ''' no longer affect DisplayName.
        ''' </summary>
        Private _DisplayName As String = Nothing
        Public ReadOnly Property DisplayName As String
            Get
                If _DisplayName Is Nothing Then
                    ' A positive user key takes priority over an address, and keys of zero or less
                    ' count as absent. If neither key is positive, the result is Nothing, nothing
                    ' is cached, and the check repeats on the next read.
                    If Me.MainUser_IdKey.HasValue AndAlso Me.MainUser_IdKey.Value > 0 Then
                        _DisplayName = Me.MainUser_Name
                    ElseIf Me.Adr_IdKey.HasValue AndAlso Me.Adr_IdKey.Value > 0 Then
                        ' The address form is "Name1, Name2 (MatchCode)", with blank parts skipped
                        ' along with their separators.
                        With New Text.StringBuilder
                            If Not String.IsNullOrWhiteSpace(Me.Adr_Name1) Then
                                .Append(Me.Adr_Name1)
                            End If
                            If Not String.IsNullOrWhiteSpace(Me.Adr_Name2) Then
                                If .Length > 0 Then
                                    .Append(", ")
                                End If
                                .Append(Me.Adr_Name2)
                            End If
                            If Not String.IsNullOrWhiteSpace(Me.Adr_Hpt_MatchCode) Then
                                ' The match code gets parentheses only when a name precedes it.
                                ' For example, Name1 "Smith" and code "SMI" give "Smith (SMI)",
                                ' while the code alone gives "SMI".
                                Dim IsNotEmpty As Boolean = .Length > 0
                                If IsNotEmpty Then
                                    .Append(" (")
                                End If
                                .Append(Me.Adr_Hpt_MatchCode)
                                If IsNotEmpty Then
                                    .Append(")")
                                End If
                            End If
                            _DisplayName = .ToString
                        End With
                    End If
                End If
                Return _DisplayName
            End Get
        End Property
    End Class
End Namespace
