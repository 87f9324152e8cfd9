' Defines one export column for open-item rows of type clsOpos: the column type chosen at
' construction decides which property or date-dependent method of a row supplies the cell value,
' and which style formats it. GetValue maps each column type directly to one value. GetValueStyle
' lets two dunning-date columns use their own style when the row has that date, and GetFooterValue
' yields no totals. Date-dependent values are evaluated at the TargetDate passed in, or at the
' current time when none is given.
Imports JalraTor.Shared.SharedOpenPayments.SharedExtension

Namespace Excel.Statistic.DORLAZA
    Public Class clsColumnInfo_OPAS
        Inherits clsColumnInfo(Of enumColumnInfo_OPAS, clsOpos)


        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Passes the column type, title and default cell style to the base class; GetValue and
        ''' GetValueStyle later switch on that column type.
        ''' </summary>
        Public Sub New(ColumnType As enumColumnInfo_OPAS, Title As String, Style As clsRangeFormatBase)
            MyBase.New(ColumnType, Title, Style)
        End Sub

        ''' <summary>
        ''' Returns the cell value for one row. Every mapped branch uses Item?. so a Nothing row
        ''' yields Nothing rather than throwing; only unmapped column types reach the final Return
        ''' Nothing, after the debugger break.
        ''' </summary>
        Public Overrides Function GetValue(Item As clsOpos, TargetDate As Date?) As Object
            Select Case ColumnType
                Case enumColumnInfo_OPAS.GroupDate : Return Item?.GroupDate
                Case enumColumnInfo_OPAS.Agent1_IdKey : Return Item?.Agent1_IdKey
                Case enumColumnInfo_OPAS.Agent2_IdKey : Return Item?.Agent2_IdKey
                Case enumColumnInfo_OPAS.Agent1_Name : Return Item?.Agent1_Name
                Case enumColumnInfo_OPAS.Agent2_Name : Return Item?.Agent2_Name
                Case enumColumnInfo_OPAS.Upseller1_IdKey : Return Item?.Upseller1_IdKey
                Case enumColumnInfo_OPAS.Upseller2_IdKey : Return Item?.Upseller2_IdKey
                Case enumColumnInfo_OPAS.Upseller1_Name : Return Item?.Upseller1_Name
                Case enumColumnInfo_OPAS.Upseller2_Name : Return Item?.Upseller2_Name

                Case enumColumnInfo_OPAS.StartDate : Return Item?.StartDate
                Case enumColumnInfo_OPAS.EndDate : Return Item?.EndDate

                ' A missing VAT percent becomes an empty string instead of Nothing, so the cell is
                ' written as blank text; a Nothing row also gives the empty string, because
                ' Item?.VatPercent is then Nothing too.
                Case enumColumnInfo_OPAS.VatPercent : Return If(Item?.VatPercent IsNot Nothing, Item?.VatPercent, String.Empty)

                Case enumColumnInfo_OPAS.CustomerNumber : Return Item?.CustomerNumber
                Case enumColumnInfo_OPAS.PhoneNumber : Return Item?.PhoneNumber

                Case enumColumnInfo_OPAS.Main_IdKey : Return Item?.Main_IdKey
                Case enumColumnInfo_OPAS.Main_MatchCode : Return Item?.Main_MatchCode

                Case enumColumnInfo_OPAS.Document_IdKey : Return Item?.Document_IdKey
                Case enumColumnInfo_OPAS.Document_Type : Return Item?.Document_Type
                Case enumColumnInfo_OPAS.DocumentNote_IdKey : Return Item?.DocumentNote_IdKey

                Case enumColumnInfo_OPAS.Document_Date : Return Item?.Document_Date
                Case enumColumnInfo_OPAS.Document_Nr : Return Item?.Document_Nr

                Case enumColumnInfo_OPAS.DiscountCount : Return Item?.DiscountCount

                Case enumColumnInfo_OPAS.IsPaymentDone : Return Item?.IsPaymentDone
                Case enumColumnInfo_OPAS.PaymentDueDate : Return Item?.PaymentDueDate
                Case enumColumnInfo_OPAS.PaydayOverdue : Return Item?.PaydayOverdue

                ' The value is evaluated at TargetDate when one is given, otherwise at Now, so the
                ' same row can give different results for different export dates; the other Get...
                ' columns below follow the same pattern.
                Case enumColumnInfo_OPAS.GetIsIncompingDone : Return If(TargetDate IsNot Nothing, Item?.GetIsIncompingDone(TargetDate), Item?.GetIsIncompingDone(Now))

                Case enumColumnInfo_OPAS.GetDunningStateByTargetDate : Return If(TargetDate IsNot Nothing, Item?.GetDunningStateByTargetDate(TargetDate), Item?.GetDunningStateByTargetDate(Now))
                Case enumColumnInfo_OPAS.DunningState : Return Item?.DunningState
                Case enumColumnInfo_OPAS.DunningStateTitle : Return Item?.DunningStateTitle

                Case enumColumnInfo_OPAS.SumTotal : Return Item?.SumTotal
                Case enumColumnInfo_OPAS.PaymentType : Return Item?.PaymentType
                Case enumColumnInfo_OPAS.PaymentTypeTitle : Return Item?.PaymentTypeTitle

                Case enumColumnInfo_OPAS.SumPayment : Return Item?.SumPayment

                Case enumColumnInfo_OPAS.RL_Sum : Return Item?.RL_Sum
                Case enumColumnInfo_OPAS.Rl_Cost : Return Item?.Rl_Cost

                Case enumColumnInfo_OPAS.OPSum : Return Item?.OPSum
                Case enumColumnInfo_OPAS.OPSumIncNeg : Return Item?.OPSumIncNeg

                Case enumColumnInfo_OPAS.GetToPayValue : Return If(TargetDate IsNot Nothing, Item?.GetToPayValue(TargetDate), Item?.GetToPayValue(Now))
                Case enumColumnInfo_OPAS.GetToPayValueAdditional : Return If(TargetDate IsNot Nothing, Item?.GetToPayValueAdditional(TargetDate), Item?.GetToPayValueAdditional(Now))
                Case enumColumnInfo_OPAS.GetToPayValueAdditionalIncNeg : Return If(TargetDate IsNot Nothing, Item?.GetToPayValueAdditionalIncNeg(TargetDate), Item?.GetToPayValueAdditionalIncNeg(Now))

                Case enumColumnInfo_OPAS.GetPayedValue : Return If(TargetDate IsNot Nothing, Item?.GetPayedValue(TargetDate), Item?.GetPayedValue(Now))
                Case enumColumnInfo_OPAS.GetOpenSum : Return If(TargetDate IsNot Nothing, Item?.GetOpenSum(TargetDate), Item?.GetOpenSum(Now))

                Case enumColumnInfo_OPAS.DunningDate : Return Item?.DunningDate
                Case enumColumnInfo_OPAS.DunningValue_Dunning1 : Return Item?.DunningValue_Dunning1
                Case enumColumnInfo_OPAS.DunningValue_Dunning2 : Return Item?.DunningValue_Dunning2
                Case enumColumnInfo_OPAS.DunningValue_Dunning3 : Return Item?.DunningValue_Dunning3
                Case enumColumnInfo_OPAS.DunningValue_StatementOfAccount : Return Item?.DunningValue_StatementOfAccount

                Case enumColumnInfo_OPAS.DunningDate_ClarificationNeeded : Return Item?.DunningDate_ClarificationNeeded
                Case enumColumnInfo_OPAS.DunningDate_Dunning1 : Return Item?.DunningDate_Dunning1
                Case enumColumnInfo_OPAS.DunningDate_Dunning2 : Return Item?.DunningDate_Dunning2
                Case enumColumnInfo_OPAS.DunningDate_Dunning3 : Return Item?.DunningDate_Dunning3
                Case enumColumnInfo_OPAS.DunningDate_Cashing : Return Item?.DunningDate_Cashing
                Case enumColumnInfo_OPAS.DunningDate_Advocat : Return Item?.DunningDate_Advocat
                Case enumColumnInfo_OPAS.DunningDate_StatementOfAccount : Return Item?.DunningDate_StatementOfAccount
                Case enumColumnInfo_OPAS.DunningDate_InstallmentPayer : Return Item?.DunningDate_InstallmentPayer
                Case enumColumnInfo_OPAS.DunningDate_Section : Return Item?.DunningDate_Section
                Case enumColumnInfo_OPAS.DunningDate_BookedUp : Return Item?.DunningDate_BookedUp

                Case enumColumnInfo_OPAS.DunningValue_BookedUp : Return Item?.DunningValue_BookedUp
                Case enumColumnInfo_OPAS.DunningValue_BookedUp_Net : Return Item?.DunningValue_BookedUp_Net


                ' Turns the status into one of two fixed labels; for a Nothing row the condition
                ' is Nothing, which If treats as False, so the cell shows the not-done label.
                Case enumColumnInfo_OPAS.PaymentStatus : Return If(Item?.PaymentStatus, "erledigt", "nicht erledigt")
                Case enumColumnInfo_OPAS.KdSperre : Return Item?.KdSperre
                Case enumColumnInfo_OPAS.KdSperrGrund : Return Item?.KdSperrGrund

                Case enumColumnInfo_OPAS.Segment : Return Item?.Segment
                Case enumColumnInfo_OPAS.Object_IdKey : Return Item?.Object_IdKey
                Case enumColumnInfo_OPAS.Object_Nr : Return Item?.Object_Nr

                ' A column type without a branch stops an attached debugger so the missing mapping
                ' is noticed; without a debugger the cell just stays empty.
                Case Else
                    If Debugger.IsAttached Then Debugger.Break()
            End Select

            Return Nothing
        End Function

        ''' <summary>
        ''' No column type defines a footer, so every call reaches Case Else and returns Nothing
        ''' after the optional debugger break.
        ''' </summary>
        Public Overrides Function GetFooterValue(Items As IEnumerable(Of clsOpos), TargetDate As Date?) As Object
            Select Case ColumnType

                Case Else
                    If Debugger.IsAttached Then Debugger.Break()
            End Select

            Return Nothing
        End Function

        ''' <summary>
        ''' Picks the override style for the advocate or booked-up dunning-date column when that row
        ''' has the date and an override is set; every other case uses the default Style. ColumnType
        ''' is tested first, so Item is only read for those two columns, but there it is used
        ''' without ?. and must not be Nothing.
        ''' </summary>
        Public Overrides Function GetValueStyle(Item As clsOpos, TargetDate As Date?) As clsRangeFormatBase

            If ColumnType = enumColumnInfo_OPAS.DunningDate_Advocat AndAlso Item.DunningDate_Advocat IsNot Nothing AndAlso
                Style_DunningDate_Advocat IsNot Nothing Then

                Return Style_DunningDate_Advocat
            End If

            If ColumnType = enumColumnInfo_OPAS.DunningDate_BookedUp AndAlso Item.DunningDate_BookedUp IsNot Nothing AndAlso
                Style_DunningDate_BookedUp IsNot Nothing Then

                Return Style_DunningDate_BookedUp
            End If


            Return Style
        End Function

        ''' <summary>
        ''' Optional override styles; while they are Nothing, GetValueStyle falls back to Style even
        ''' when the row has the date.
        ''' </summary>
        Public Property Style_DunningDate_Advocat As clsRangeFormatBase = Nothing
        Public Property Style_DunningDate_BookedUp As clsRangeFormatBase = Nothing

    End Class


End Namespace
