' Defines one export column for open-agreement rows. GetValue maps the column type to a property
' of a clsOpenAgreements row and returns Nothing for a Nothing row, GetFooterValue yields no
' totals, and GetValueStyle always returns the default Style. The agreement columns receive
' comma-joined lists that the row builds itself.
Namespace Excel.Statistic.DORLAZA
    Public Class clsColumnInfo_OpenAgreements
        Inherits clsColumnInfo(Of enumColumnInfo_OpenAgreements, clsOpenAgreements)


        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ColumnType As enumColumnInfo_OpenAgreements, Title As String, Style As clsRangeFormatBase)
            MyBase.New(ColumnType, Title, Style)
        End Sub

        Public Overrides Function GetValue(Item As clsOpenAgreements, TargetDate As Date?) As Object
            Select Case ColumnType
                Case enumColumnInfo_OpenAgreements.Agreements_InsertDate : Return Item?.Agreements_InsertDate
                Case enumColumnInfo_OpenAgreements.Agreements_SegmentName : Return Item?.Agreements_SegmentName
                Case enumColumnInfo_OpenAgreements.Agreements_PartnerName : Return Item?.Agreements_PartnerName

                Case enumColumnInfo_OpenAgreements.Customer_Name : Return Item?.Customer_Name
                Case enumColumnInfo_OpenAgreements.Customer_Number : Return Item?.Customer_Number

                ' Unmapped column types break into an attached debugger and then produce an empty
                ' cell.
                Case Else
                    If Debugger.IsAttached Then Debugger.Break()
            End Select

            Return Nothing
        End Function

        Public Overrides Function GetFooterValue(Items As IEnumerable(Of clsOpenAgreements), TargetDate As Date?) As Object
            Select Case ColumnType

                Case Else
                    If Debugger.IsAttached Then Debugger.Break()
            End Select

            Return Nothing
        End Function

        Public Overrides Function GetValueStyle(Item As clsOpenAgreements, TargetDate As Date?) As clsRangeFormatBase
            Return Style
        End Function

    End Class

End Namespace
