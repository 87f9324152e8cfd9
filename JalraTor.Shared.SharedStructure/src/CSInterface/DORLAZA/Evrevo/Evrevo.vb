' Defines two XML-serializable records whose element and type names come from attributes rather
' than from the property names. The agent record keeps AgentType out of XML and exposes it through
' the integer Terminierer, so only that flag round-trips: 1 means ToShedule and 0 means anything
' else.
Imports System.Xml.Serialization

Namespace CSInterface.DORLAZA.Evrevo

    <XmlType("Vertreter")>
    Public Class clsAgentSync

        <XmlElement("Id")>
        Public Property IdKey As Long

        <XmlElement("Name")>
        Public Property MatchCode As String

        Public Property Terminierer As Integer
            Get
                Return If(Me.AgentType.HasValue AndAlso
                       Me.AgentType.Value = CSStructure.clsMainAgentAdditionalInfo.enumAgentType.ToShedule, 1, 0)

            End Get

            Set(Value As Integer)
                If Value = 1 Then
                    Me.AgentType = CSStructure.clsMainAgentAdditionalInfo.enumAgentType.ToShedule
                Else

                    ' Any value other than 1 clears AgentType only if it currently holds
                    ' ToShedule, so writing 0 leaves another agent type untouched.
                    If CType(Me.AgentType, Integer?) = CSStructure.clsMainAgentAdditionalInfo.enumAgentType.ToShedule Then
                        Me.AgentType = Nothing
                    End If

                End If
            End Set
        End Property

        <XmlIgnore()>
        Public Property AgentType As CSStructure.clsMainAgentAdditionalInfo.enumAgentType?

    End Class

    <XmlType("BrancheXML")>
    Public Class clsBranche

        <XmlElement("StandortID")>
        Public Property StandortID As String

        <XmlElement("Branchebezeichnung")>
        Public Property Branchebezeichnung As String

        <XmlElement("MBA")>
        Public Property MBA As String

    End Class

End Namespace
