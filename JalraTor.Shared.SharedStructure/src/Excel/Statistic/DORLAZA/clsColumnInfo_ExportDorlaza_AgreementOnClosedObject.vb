' Builds the cells of the closed-object agreement export, one column kind at a time, from a
' clsExportDorlaza_AgreementOnClosedObject row. The constructor passes the column kind, title and
' style to the base clsColumnInfo. GetValue then switches on that inherited ColumnType to read the
' matching field of a row. GetFooterValue supplies the footer cell and GetValueStyle the format
' for each cell. Most values come back as Object unchanged, so dates, numbers and strings pass
' straight through. Only the two yes/no flags are turned into German text.
Imports DralaVex

Namespace Excel.Statistic.DORLAZA
Public Class clsColumnInfo_ExportDorlaza_AgreementOnClosedObject
  Inherits clsColumnInfo(Of enumColumnInfo_ExportDorlaza_AgreementOnClosedObject, clsExportDorlaza_AgreementOnClosedObject)

#Region "Constructors"

  ''' <summary>
  ''' Parameterless constructor leaves ColumnType, Title and Style at whatever the base class
  ''' parameterless constructor sets.
  ''' </summary>
  Public Sub New()

  End Sub
  ''' <summary>
  ''' ColumnType chosen here drives the Select Case in GetValue, and Style is the format
  ''' GetValueStyle hands back for every cell.
  ''' </summary>
  Public Sub New(ColumnType As enumColumnInfo_ExportDorlaza_AgreementOnClosedObject, Title As String, Style As clsRangeFormatBase)
    MyBase.New(ColumnType, Title, Style)

  End Sub

#End Region 'Constructors

#Region "Properties"
  Public Property Style_DunningDate_Advocat As clsRangeFormatBase = Nothing
  Public Property Style_DunningDate_BookedUp As clsRangeFormatBase = Nothing
#End Region 'Properties


#Region "Methods"
  Public Overrides Function GetValue(Item As clsExportDorlaza_AgreementOnClosedObject, TargetDate As System.Nullable(Of Date)) As Object
    Select Case ColumnType
      ' The null-conditional ?. makes each case return Nothing instead of throwing when Item is
      ' Nothing, so a missing row gives an empty cell.
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Segment_Name : Return Item?.Segment_Name
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Partner_Name : Return Item?.Partner_Name

      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_SegmentSupervisor_IdKey : Return Item?.Agreement_SegmentSupervisor_IdKey
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_SegmentSupervisor_MatchCode : Return Item?.Agreement_SegmentSupervisor_MatchCode

      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Object_IdKey : Return Item?.Object_IdKey
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Object_MatchCode : Return Item?.Object_MatchCode
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Object_EndDate : Return Item?.Object_EndDate

      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Object_Nr : Return Item?.Object_Nr
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Object_OtherInfo3 : Return Item?.Object_OtherInfo3
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Customer_IdKey : Return Item?.Customer_IdKey
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Customer_MatchCode : Return Item?.Customer_MatchCode
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Customer_Number : Return Item?.Customer_Number
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_StartDate : Return Item?.Agreement_StartDate
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_EndDate : Return Item?.Agreement_EndDate
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agent1_IdKey : Return Item?.Agent1_IdKey
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agent1_MatchCode : Return Item?.Agent1_MatchCode
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agent2_IdKey : Return Item?.Agent2_IdKey
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agent2_MatchCode : Return Item?.Agent2_MatchCode
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Upseller1_IdKey : Return Item?.Upseller1_IdKey
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Upseller1_MatchCode : Return Item?.Upseller1_MatchCode
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Upseller2_IdKey : Return Item?.Upseller2_IdKey
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Upseller2_MatchCode : Return Item?.Upseller2_MatchCode
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Bill_Numbers : Return Item?.Bill_Numbers
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Bill_TotelSum : Return Item?.Bill_TotelSum
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Bill_IncomingSum : Return Item?.Bill_IncomingSum

      ' The billing-mode and agreement-mode columns output the stored title text rather than the
      ' mode value itself.
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_BillingMode : Return Item?.Agreement_BillingMode_Title
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_AgreementMode : Return Item?.Agreement_AgreementMode_Title

      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_RunTime : Return Item?.RunTime
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_BillingCounts : Return Item?.BillingCounts
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_FullSales : Return Item?.FullSales
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_MonthSales : Return Item?.MonthSales
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_YearSales : Return Item?.YearSales
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_PositionFullSales : Return Item?.PositionFullSales
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_QuitDate : Return Item?.Agreement_QuitDate
      ' Three outcomes: True gives "Ja", False gives "Nein", and an unset flag or a Nothing Item
      ' gives "-". For example, a row whose Agreement_IsRepeated is Nothing writes "-" rather than
      ' "Nein".
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_IsRepeated : Return If((Item?.Agreement_IsRepeated).HasValue, If(Item?.Agreement_IsRepeated, "Ja", "Nein"), "-")
      Case enumColumnInfo_ExportDorlaza_AgreementOnClosedObject.Agreement_IsUpselling : Return If((Item?.Agreement_IsUpselling).HasValue, If(Item?.Agreement_IsUpselling, "Ja", "Nein"), "-")

      ' A column kind not listed above halts at Stop when a debugger is attached and otherwise
      ' yields an empty cell.
      Case Else
        If (Debugger.IsAttached) Then Stop
        Return Nothing
    End Select
  End Function
  ''' <summary>
  ''' No column kind has its own case here, so every column reaches Case Else and gets Nothing as
  ''' its footer, pausing an attached debugger first.
  ''' </summary>
  Public Overrides Function GetFooterValue(Items As IEnumerable(Of clsExportDorlaza_AgreementOnClosedObject), TargetDate As System.Nullable(Of Date)) As Object
    Select Case ColumnType

      Case Else
        If (Debugger.IsAttached) Then Stop
        Return Nothing
    End Select
  End Function
  ''' <summary>
  ''' Every cell of the column gets the single Style given at construction, whatever the Item or
  ''' TargetDate.
  ''' </summary>
  Public Overrides Function GetValueStyle(Item As clsExportDorlaza_AgreementOnClosedObject, TargetDate As System.Nullable(Of Date)) As clsRangeFormatBase
    Return Me.Style
  End Function


#End Region 'Methods


End Class
End Namespace
