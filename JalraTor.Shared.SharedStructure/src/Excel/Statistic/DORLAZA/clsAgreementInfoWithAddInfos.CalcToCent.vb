' Holds, for each billing mode, one optional decimal amount for each sales role and role pairing
' on an agreement record, within the partial class clsAgreementInfoWithAddInfos, which derives
' from clsAgreementBillingInfo. The properties carry no logic of their own; they only store values
' that callers set and read. They fall into blocks by the suffixes Month, Year, HalfYear, Quarter
' and Singel, plus a lone SingelSplit value, and every block follows a shared order of agent, team
' leader, sales manager and upseller names.
Namespace Excel.Statistic.DORLAZA

    Partial Public Class clsAgreementInfoWithAddInfos
        Inherits clsAgreementBillingInfo
        Implements ICloneable, System.ComponentModel.INotifyPropertyChanged

#Region "Calc to Cent"

        ''' <summary>
        ''' Being Decimal?, each amount can be Nothing, which stays distinct from zero: a role with
        ''' no value reads as Nothing, while a role owed nothing reads as 0D. Decimal stores base-10
        ''' digits exactly, so a value such as 0.10 picks up no binary rounding error when summed.
        ''' </summary>
        Public Property Agent2_Prov_BillingMode_Month As Decimal?


        Public Property Agent3_Prov_BillingMode_Month As Decimal?

        Public Property TeamLeader1_Prov_BillingMode_Month As Decimal?

        Public Property TeamLeader2_Prov_BillingMode_Month As Decimal?

        Public Property SalesManager1_Prov_BillingMode_Month As Decimal?

        ''' <summary>
        ''' A name that joins two roles, such as Agent3_TeamLeader1, holds its own amount, separate
        ''' from the single-role Agent3 and TeamLeader1 amounts above.
        ''' </summary>
        Public Property Agent3_TeamLeader1_Prov_BillingMode_Month As Decimal?

        Public Property Agent3_TeamLeader2_Prov_BillingMode_Month As Decimal?

        Public Property Agent3_SalesManager1_Prov_BillingMode_Month As Decimal?

        Public Property Upseller1_Prov_BillingMode_Month As Decimal?

        Public Property Upseller1_TeamLeader1_Prov_BillingMode_Month As Decimal?

        Public Property Upseller1_TeamLeader2_Prov_BillingMode_Month As Decimal?

        Public Property Upseller1_SalesManager1_Prov_BillingMode_Month As Decimal?

        Public Property Upseller2_Prov_BillingMode_Month As Decimal?

        Public Property Upseller2_TeamLeader1_Prov_BillingMode_Month As Decimal?

        Public Property Upseller2_TeamLeader2_Prov_BillingMode_Month As Decimal?

        Public Property Upseller2_SalesManager1_Prov_BillingMode_Month As Decimal?


        ''' <summary>
        ''' Nullable arithmetic in Visual Basic is lifted. If Agent1_Prov_BillingMode_Year is 100D
        ''' and Agent2_Prov_BillingMode_Year is Nothing, their sum is Nothing rather than 100D. A
        ''' total across roles therefore needs GetValueOrDefault or If(x, 0D) to count unset roles
        ''' as zero.
        ''' </summary>
        Public Property Agent1_Prov_BillingMode_Year As Decimal?


        Public Property Agent2_Prov_BillingMode_Year As Decimal?


        Public Property Agent3_Prov_BillingMode_Year As Decimal?

        Public Property TeamLeader1_Prov_BillingMode_Year As Decimal?

        Public Property TeamLeader2_Prov_BillingMode_Year As Decimal?

        Public Property SalesManager1_Prov_BillingMode_Year As Decimal?

        Public Property Agent3_TeamLeader1_Prov_BillingMode_Year As Decimal?

        Public Property Agent3_TeamLeader2_Prov_BillingMode_Year As Decimal?

        Public Property Agent3_SalesManager1_Prov_BillingMode_Year As Decimal?

        Public Property Upseller1_Prov_BillingMode_Year As Decimal?

        Public Property Upseller1_TeamLeader1_Prov_BillingMode_Year As Decimal?

        Public Property Upseller1_TeamLeader2_Prov_BillingMode_Year As Decimal?

        Public Property Upseller1_SalesManager1_Prov_BillingMode_Year As Decimal?

        Public Property Upseller2_Prov_BillingMode_Year As Decimal?

        Public Property Upseller2_TeamLeader1_Prov_BillingMode_Year As Decimal?

        Public Property Upseller2_TeamLeader2_Prov_BillingMode_Year As Decimal?

        Public Property Upseller2_SalesManager1_Prov_BillingMode_Year As Decimal?


        ''' <summary>
        ''' Auto-implemented setters contain no code, so assigning any of these properties does not
        ''' by itself raise PropertyChanged, even though the class implements
        ''' INotifyPropertyChanged.
        ''' </summary>
        Public Property Agent1_Prov_BillingMode_HalfYear As Decimal?


        Public Property Agent2_Prov_BillingMode_HalfYear As Decimal?


        Public Property Agent3_Prov_BillingMode_HalfYear As Decimal?

        Public Property TeamLeader1_Prov_BillingMode_HalfYear As Decimal?

        Public Property TeamLeader2_Prov_BillingMode_HalfYear As Decimal?

        Public Property SalesManager1_Prov_BillingMode_HalfYear As Decimal?

        Public Property Agent3_TeamLeader1_Prov_BillingMode_HalfYear As Decimal?

        Public Property Agent3_TeamLeader2_Prov_BillingMode_HalfYear As Decimal?

        Public Property Agent3_SalesManager1_Prov_BillingMode_HalfYear As Decimal?

        Public Property Upseller1_Prov_BillingMode_HalfYear As Decimal?

        Public Property Upseller1_TeamLeader1_Prov_BillingMode_HalfYear As Decimal?

        Public Property Upseller1_TeamLeader2_Prov_BillingMode_HalfYear As Decimal?

        Public Property Upseller1_SalesManager1_Prov_BillingMode_HalfYear As Decimal?

        Public Property Upseller2_Prov_BillingMode_HalfYear As Decimal?

        Public Property Upseller2_TeamLeader1_Prov_BillingMode_HalfYear As Decimal?

        Public Property Upseller2_TeamLeader2_Prov_BillingMode_HalfYear As Decimal?

        Public Property Upseller2_SalesManager1_Prov_BillingMode_HalfYear As Decimal?


        ''' <summary>
        ''' Comparisons are lifted as well. Agent1_Prov_BillingMode_Quarter &gt; 0D yields Nothing
        ''' when the property is unset, and an If statement on that result takes the False branch.
        ''' </summary>
        Public Property Agent1_Prov_BillingMode_Quarter As Decimal?


        Public Property Agent2_Prov_BillingMode_Quarter As Decimal?


        Public Property Agent3_Prov_BillingMode_Quarter As Decimal?

        Public Property TeamLeader1_Prov_BillingMode_Quarter As Decimal?

        Public Property TeamLeader2_Prov_BillingMode_Quarter As Decimal?

        Public Property SalesManager1_Prov_BillingMode_Quarter As Decimal?

        Public Property Agent3_TeamLeader1_Prov_BillingMode_Quarter As Decimal?

        Public Property Agent3_TeamLeader2_Prov_BillingMode_Quarter As Decimal?

        Public Property Agent3_SalesManager1_Prov_BillingMode_Quarter As Decimal?

        Public Property Upseller1_Prov_BillingMode_Quarter As Decimal?

        Public Property Upseller1_TeamLeader1_Prov_BillingMode_Quarter As Decimal?

        Public Property Upseller1_TeamLeader2_Prov_BillingMode_Quarter As Decimal?

        Public Property Upseller1_SalesManager1_Prov_BillingMode_Quarter As Decimal?

        Public Property Upseller2_Prov_BillingMode_Quarter As Decimal?

        Public Property Upseller2_TeamLeader1_Prov_BillingMode_Quarter As Decimal?

        Public Property Upseller2_TeamLeader2_Prov_BillingMode_Quarter As Decimal?

        Public Property Upseller2_SalesManager1_Prov_BillingMode_Quarter As Decimal?


        ''' <summary>
        ''' The Singel block has the same role set as the Year, HalfYear and Quarter blocks,
        ''' beginning with Agent1.
        ''' </summary>
        Public Property Agent1_Prov_BillingMode_Singel As Decimal?


        Public Property Agent2_Prov_BillingMode_Singel As Decimal?


        Public Property Agent3_Prov_BillingMode_Singel As Decimal?

        Public Property TeamLeader1_Prov_BillingMode_Singel As Decimal?

        Public Property TeamLeader2_Prov_BillingMode_Singel As Decimal?

        Public Property SalesManager1_Prov_BillingMode_Singel As Decimal?

        Public Property Agent3_TeamLeader1_Prov_BillingMode_Singel As Decimal?

        Public Property Agent3_TeamLeader2_Prov_BillingMode_Singel As Decimal?

        Public Property Agent3_SalesManager1_Prov_BillingMode_Singel As Decimal?

        Public Property Upseller1_Prov_BillingMode_Singel As Decimal?

        Public Property Upseller1_TeamLeader1_Prov_BillingMode_Singel As Decimal?

        Public Property Upseller1_TeamLeader2_Prov_BillingMode_Singel As Decimal?

        Public Property Upseller1_SalesManager1_Prov_BillingMode_Singel As Decimal?

        Public Property Upseller2_Prov_BillingMode_Singel As Decimal?

        Public Property Upseller2_TeamLeader1_Prov_BillingMode_Singel As Decimal?

        Public Property Upseller2_TeamLeader2_Prov_BillingMode_Singel As Decimal?

        Public Property Upseller2_SalesManager1_Prov_BillingMode_Singel As Decimal?

        ''' <summary>
        ''' SingelSplit has a value only for Agent1; no other role has a property with this suffix
        ''' in this part of the class.
        ''' </summary>
        Public Property Agent1_Prov_BillingMode_SingelSplit As Decimal?

#End Region
    End Class

End Namespace
