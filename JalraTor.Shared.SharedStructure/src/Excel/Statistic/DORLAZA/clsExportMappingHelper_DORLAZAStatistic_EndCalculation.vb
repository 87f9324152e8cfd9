Namespace Excel.Statistic.DORLAZA

  ''' <summary>
  ''' Holds one invoice row of the statistics export. The amount properties start at 0 unless they
  ''' are set.
  ''' </summary>
  Public Class clsDocumentEndCalclationExport

#Region "Main"

    Public Property Main_Number As String

    ''' <summary>
    ''' Telefonnummer des Kunden
    ''' </summary>
    ''' <returns></returns>
    Public Property Main_Address_Phone_Number As String

    ''' <summary>
    ''' Name des Kunden
    ''' </summary>
    ''' <returns></returns>
    Public Property Main_Address_Name1 As String

#End Region

#Region "Document"

    ''' <summary>
    ''' Anlass
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Reason As String

    ''' <summary>
    ''' Merkmal
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Characteristic As String

    ''' <summary>
    ''' Produktname
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Position1_Name5 As String

    ''' <summary>
    ''' Rechnungssteuersatz
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Position1_Vat As Decimal?

    ''' <summary>
    ''' Rechnungsdatum
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Date As Date?

    ''' <summary>
    ''' Rechnungsnummer
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Number As String

    ''' <summary>
    ''' Rounded VAT from Document
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Vat As Decimal?

    ''' <summary>
    ''' Fälligkeitsdatum der Rechnung
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Payment_Targetdate As Date?

    ''' <summary>
    ''' The value is worked out on every read from the current clock, so the same record shows a
    ''' larger number on a later day.
    ''' </summary>
    Public ReadOnly Property Document_Payment_DaysOver As Integer?
      Get
        ' Stays Nothing when no due date is set, so the export can leave the cell empty instead of
        ' showing 0.
        Dim result As Integer? = Nothing

        If Document_Payment_Targetdate.HasValue Then
          ' Counts calendar days from the due date to today, with both times cut off. For example,
          ' due on the 10th and read on the 15th gives 5. It is 0 on the due day and negative
          ' before it. The week arguments have no effect on a day count.
          result = DateDiff(DateInterval.Day, Document_Payment_Targetdate.Value.Date, Now.Date, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)
        End If

        Return result
      End Get
    End Property

    ''' <summary>
    ''' Mahnstufe
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_DunningState As CSStructure.enumDocumentBillStatus

    ''' <summary>
    ''' Mahnstufe (Gesamt)
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_DunningState_Title As String

    ''' <summary>
    ''' Rechnungssumme
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_SumTotal As Decimal? = 0

    ''' <summary>
    ''' Art des Zahlungseingangs?
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Payment_Type As String

    ''' <summary>
    ''' Zahlungseingang (auch original)
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_PaymentIncoming As Decimal? = 0

    ''' <summary>
    ''' Summe der Zahlungseingänge von verrechnungsmatches
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_PaymentIncomingFromCleaning As Decimal? = 0

    ''' <summary>
    ''' Dokument: Zahlungseingang ohne Verrechnungen
    ''' </summary>
    ''' <returns></returns>
    Public ReadOnly Property Document_PaymentIncomingWithoutCleaning As Decimal
      Get
        ' A missing amount counts as 0 here, so this property never returns Nothing.
        Dim result As Decimal = 0

        If Document_PaymentIncoming.HasValue Then
          result = Document_PaymentIncoming.Value
        End If

        ' For example, 100 received with 30 from offsets gives 70. If the offset total is larger
        ' than the incoming payment, the result is negative.
        If Document_PaymentIncomingFromCleaning.HasValue Then
          result -= Document_PaymentIncomingFromCleaning.Value
        End If

        Return result
      End Get
    End Property

    ''' <summary>
    ''' Zahlungseingagsdatum ohne verrechnungen
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Payment_Date_WithoutCleaning As Date?

    ''' <summary>
    ''' Skontoanteil vom Gesamten Zahlungseingang
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_PaymentIncomingSkonto As Decimal? = 0

    ''' <summary>
    ''' Mahngebühren
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_DunningSum As Decimal? = 0

    ''' <summary>
    ''' Gesamtrückzahlung
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_BackpaymentSum As Decimal? = 0

    ''' <summary>
    ''' Ausbuchungssumme
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_BookingOut As Decimal? = 0

    ''' <summary>
    ''' Offener Posten
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_OP As Decimal? = 0

    ''' <summary>
    ''' Offener Posten (Gesamt)
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_OPSum As Decimal? = 0

    ''' <summary>
    ''' Zahlungseingang (Gesamt)
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Payment_State As Boolean

    ''' <summary>
    ''' Zahlungseingang (Gesamt
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Payment_State_Title As String

    ''' <summary>
    ''' Segment Name aus Rechnung
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Segment_Name As String

    ''' <summary>
    ''' Agentenmatchcode 1
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Agent1_MatchCode As String

    ''' <summary>
    ''' Agentenmatchcode 2
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Agent2_MatchCode As String

    ''' <summary>
    ''' Upsellermatchcode 1
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Upseller1_MatchCode As String

    ''' <summary>
    ''' Upsellermatchcode 2
    ''' </summary>
    ''' <returns></returns>
    Public Property Document_Upseller2_MatchCode As String

#End Region

#Region "Agreement"

    Public Property Agreement_Segment_Name As String

#End Region

  End Class

  <Serializable>
  Public Class clsAgent : Implements ICloneable

    Public Property IdKey As Long

    Public Property Title As String

    Public Property TeamLeader_IdKey As Long?

    Public Property TeamLeader_Title As String

    Public Property IsTeamLeader As Boolean

    ''' <summary>
    ''' New agents start as active and eligible for commission. Clone copies the current values, not
    ''' these defaults.
    ''' </summary>
    Public Property IsActiv As Boolean = True

    Public Property IsProvisionActive As Boolean = True

#Region "Clone"
    ''' <summary>
    ''' Copies every property one by one. All of them are strings or value types, so the copy shares
    ''' no changeable state with the source. A subclass must override this to copy its own fields,
    ''' or the copy will be a plain clsAgent.
    ''' </summary>
    Public Overridable Function Clone() As Object Implements ICloneable.Clone

      Dim result As New clsAgent
      result.IdKey = Me.IdKey
      result.Title = Me.Title

      result.TeamLeader_IdKey = Me.TeamLeader_IdKey
      result.TeamLeader_Title = Me.TeamLeader_Title

      result.IsTeamLeader = Me.IsTeamLeader

      result.IsActiv = Me.IsActiv

      result.IsProvisionActive = Me.IsProvisionActive

      Return result

    End Function
#End Region

  End Class

End Namespace
