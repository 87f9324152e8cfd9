' Represents one customer with its open agreements and flattens them into three comma-separated
' texts for export columns. Each text sorts AgreementsData by InsertDate before joining, so the
' n-th entry in the date, segment and partner texts belongs to the same agreement.
Imports System.Text

Namespace Excel.Statistic.DORLAZA

    Public Class clsOpenAgreements

        Public Sub New()
            MyBase.new()
        End Sub

        Public Property Customer_Number As String = String.Empty
        Public Property Customer_Name As String = String.Empty

        Public ReadOnly Property Agreements_InsertDate As String
            Get
                Dim InsertDateStr As New StringBuilder

                ' A Nothing or empty list gives an empty string. Agreements without an insert date
                ' sort first and add an empty entry, so two agreements where only the second has a
                ' date give a leading ", " before that date.
                If AgreementsData IsNot Nothing AndAlso AgreementsData.Any Then
                    InsertDateStr.Append(String.Join(", ", AgreementsData.OrderBy(Function(obj) obj.InsertDate).Select(Function(obj) obj.InsertDate?.ToString("dd.MM.yyyy"))))
                End If

                Return InsertDateStr.ToString
            End Get
        End Property
        Public ReadOnly Property Agreements_SegmentName As String
            Get
                Dim InsertDateStr As New StringBuilder

                If AgreementsData IsNot Nothing AndAlso AgreementsData.Any Then
                    InsertDateStr.Append(String.Join(", ", AgreementsData.OrderBy(Function(obj) obj.InsertDate).Select(Function(obj) obj.SegmentName)))
                End If

                Return InsertDateStr.ToString
            End Get
        End Property
        Public ReadOnly Property Agreements_PartnerName As String
            Get
                Dim InsertDateStr As New StringBuilder

                If AgreementsData IsNot Nothing AndAlso AgreementsData.Any Then
                    InsertDateStr.Append(String.Join(", ", AgreementsData.OrderBy(Function(obj) obj.InsertDate).Select(Function(obj) obj.PartnerName)))
                End If

                Return InsertDateStr.ToString
            End Get
        End Property

        ''' <summary>
        ''' Starts as an empty list, but as a public property it can be set to Nothing, which the
        ''' three getters handle.
        ''' </summary>
        Public Property AgreementsData As New List(Of clsSubOpenAgreements)

    End Class

End Namespace
