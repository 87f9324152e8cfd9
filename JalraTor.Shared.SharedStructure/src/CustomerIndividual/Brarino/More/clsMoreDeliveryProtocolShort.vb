Imports System.Runtime.Serialization

Namespace CustomerIndividual.Brarino.More
''' <summary>
''' MailSend_Activ_From and MailSend_Activ_To are each optional, and this class does not check that
''' From comes before To. The Boolean flags default to False. MailSend_Targets defaults to
''' String.Empty, but after deserialization of a payload without it, it is Nothing. Readers should
''' therefore treat Nothing the same as empty.
''' </summary>
<DataContract()>
Public Class clsMoreDeliveryProtocolShort

    ''' <summary>
    ''' Key
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property IdKey As Int64 = 0

    ''' <summary>
    ''' XKey zum EventType (VB_0008664 -> 8156)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property EventType_IdKey As Int64? = Nothing

    ''' <summary>
    ''' XKey zum Agenten (VB_0008664 -> 8157)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property Ass_Idkey As Int64? = Nothing

    ''' <summary>
    ''' XKey zu DeliveryType
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property DeliveryType_IdKey As Int64? = Nothing

    ''' <summary>
    ''' Aktiv?
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property IsActiv As Boolean = False

    ''' <summary>
    ''' Mail bei Statuswechsel senden an Adressat?
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property MailSend_IsActiv As Boolean = False

    ''' <summary>
    ''' gültig von Datum
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property MailSend_Activ_From As Date? = Nothing

    ''' <summary>
    ''' gültig bis Datum
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property MailSend_Activ_To As Date? = Nothing

    ''' <summary>
    ''' Zielmails an Adressat. Wenn leer, dann werden an alle aktiven Mailadressen gesendet.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DataMember()>
    Public Property MailSend_Targets As String = String.Empty

End Class
End Namespace
