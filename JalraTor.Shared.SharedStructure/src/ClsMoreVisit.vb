' Defines a visit record, clsMoreVisit, and the per-question entries it carries in Entrys.
' clsMoreVisitFullData extends a visit with the full customer, partner, agent, delivery and
' protocol objects. Visit and entry are marked Serializable, and they hold pictures and a
' signature as raw byte arrays.
Partial Public Class CSStructure

    <Serializable()> Public Class clsMoreVisitEntry

        ''' <summary>
        ''' -1 marks an entry created without a position; the constructor with a parameter sets a
        ''' real index.
        ''' </summary>
        Public Property Index As Integer = -1
        Public Property CaptionCheckbox As String = ""
        Public Property ValueCheckbox As Boolean = False
        Public Property ValueControlType As enumMOREControlType = enumMOREControlType.Textbox
        Public Property Note As String = ""

        ''' <summary>
        ''' Nothing by default, so readers must allow for a missing payload.
        ''' </summary>
        Public Property Binary As Byte() = Nothing

        Public Property DoDisplay As Boolean = True

        Public Sub New()

        End Sub
        Public Sub New(Index As Integer)
            Me.Index = Index

        End Sub
    End Class

    ''' <summary>
    ''' Adds the related objects in full, next to the plain ids inherited from clsMoreVisit.
    ''' </summary>
    Public Class clsMoreVisitFullData
        Inherits clsMoreVisit


        Public Property Customer As JalraTor.Shared.SharedStructure.CustomerIndividual.Brarino.More.clsMoreCustomer
        Public Property Partner As JalraTor.Shared.SharedStructure.CustomerIndividual.Brarino.More.clsMoreMainPartner


        Public Property Delivery_CustomerNumber As String


        Public Property Agent As JalraTor.Shared.SharedStructure.CustomerIndividual.Brarino.More.clsMoreAgent
        Public Property Delivery As JalraTor.Shared.SharedStructure.CustomerIndividual.Brarino.More.clsMoreDelivery
        Public Property CurrentProtocolInfo As JalraTor.Shared.SharedStructure.CustomerIndividual.Brarino.More.clsMoreDeliveryProtocolShort



    End Class
    ''' <summary>
    ''' Ids default to 0 rather than Nothing, except CustomerPartnerID. All dates are nullable, so
    ''' an unset date reads as Nothing.
    ''' </summary>
    <Serializable()> Public Class clsMoreVisit


        Public Property ID As Long = 0
        Public Property CustomerID As Long = 0
        Public Property CustomerPartnerID As Long? = Nothing
        Public Property CustomerPartnerName As String = ""

        Public Property DeliveryID As Long = 0
        Public Property AgentID As Long = 0
        Public Property DatePlaned As Date? = Nothing
        Public Property DateStart As Date? = Nothing
        Public Property DateEnd As Date? = Nothing
        Public Property DateCanceled As Date? = Nothing

        ''' <summary>
        ''' Created with New, so a new visit starts with an empty list, never Nothing, and entries
        ''' can be added at once.
        ''' </summary>
        Public Property Entrys As New Generic.List(Of clsMoreVisitEntry)

        Public Property VisitNote As String = Nothing
        Public Property IsEdited As Boolean = False

        Public Property Picture01 As Byte() = Nothing
        Public Property Picture02 As Byte() = Nothing
        Public Property Picture03 As Byte() = Nothing
        Public Property Picture04 As Byte() = Nothing
        Public Property Picture05 As Byte() = Nothing

        Public Property Signature As Byte() = Nothing

        Public Property VisitKey As String = ""

        Public Property EventTypeID As Long = 0

        Public Property EMailGenerated As Boolean = False

    End Class
End Class
