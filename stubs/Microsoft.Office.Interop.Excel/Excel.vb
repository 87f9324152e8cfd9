' Stand-in for Microsoft Excel's COM interop: a workbook keeps its cells, and showing the application writes each workbook to a tab-separated text file in the temp folder.
Namespace Microsoft.Office.Interop.Excel

    Public Enum XlBordersIndex
        xlDiagonalDown = 5
        xlDiagonalUp = 6
        xlEdgeLeft = 7
        xlEdgeTop = 8
        xlEdgeBottom = 9
        xlEdgeRight = 10
    End Enum

    Public Enum XlLineStyle
        xlLineStyleNone = -4142
        xlContinuous = 1
    End Enum

    Public Enum XlHAlign
        xlHAlignCenter = -4108
        xlHAlignLeft = -4131
        xlHAlignRight = -4152
    End Enum

    ''' <summary>
    ''' The application; setting Visible to True writes every workbook to its file (FullName).
    ''' </summary>
    Public Class Application
        Private Shared _BookCount As Integer = 0
        Private _Visible As Boolean = False

        Public ReadOnly Property Workbooks As New Workbooks(Me)

        ''' <summary>
        ''' The columns of the active sheet.
        ''' </summary>
        Public ReadOnly Property Columns As Range
            Get
                Return New Range(If(Workbooks.Count > 0, Workbooks(Workbooks.Count).ActiveSheet, New Worksheet()), 0, 0)
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return _Visible
            End Get
            Set(value As Boolean)
                _Visible = value
                If value Then
                    For Each oBook As Workbook In Workbooks.Items
                        oBook.Write()
                    Next
                End If
            End Set
        End Property

        Public Property DisplayAlerts As Boolean = True

        ''' <summary>
        ''' Closes every workbook unsaved.
        ''' </summary>
        Public Sub Quit()
            Workbooks.Items.Clear()
        End Sub

        Friend Shared Function NextBookName() As String
            _BookCount += 1
            Return "Book" & _BookCount & "_" & Process.GetCurrentProcess().Id
        End Function
    End Class

    Public Class Workbooks
        Private ReadOnly _Application As Application
        Friend ReadOnly Items As New List(Of Workbook)

        Friend Sub New(Application As Application)
            _Application = Application
        End Sub

        Public Function Add() As Workbook
            Dim oBook As New Workbook(Application.NextBookName())
            Items.Add(oBook)
            Return oBook
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        ''' <summary>
        ''' 1-based, as in Excel.
        ''' </summary>
        Default Public ReadOnly Property Item(Index As Integer) As Workbook
            Get
                Return Items(Index - 1)
            End Get
        End Property
    End Class

    Public Class Workbook
        Public ReadOnly Property Name As String
        Public ReadOnly Property ActiveSheet As New Worksheet()

        Friend Sub New(Name As String)
            Me.Name = Name
        End Sub

        ''' <summary>
        ''' The file the workbook is written to when the application is shown.
        ''' </summary>
        Public ReadOnly Property FullName As String
            Get
                Return IO.Path.Combine(IO.Path.GetTempPath(), Name & ".txt")
            End Get
        End Property

        ''' <summary>
        ''' One line per row up to the last used one, cells separated by tabs.
        ''' </summary>
        Friend Sub Write()
            Dim oSheet As Worksheet = ActiveSheet
            Dim iRows As Integer = If(oSheet.Values.Count = 0, 0, oSheet.Values.Keys.Max(Function(k) k.Item1))
            Dim iCols As Integer = If(oSheet.Values.Count = 0, 0, oSheet.Values.Keys.Max(Function(k) k.Item2))
            Dim oLines As New List(Of String)
            For iRow As Integer = 1 To iRows
                Dim oCells As New List(Of String)
                For iCol As Integer = 1 To iCols
                    Dim oValue As Object = Nothing
                    oSheet.Values.TryGetValue(Tuple.Create(iRow, iCol), oValue)
                    oCells.Add(If(oValue Is Nothing, "", Convert.ToString(oValue)))
                Next
                oLines.Add(String.Join(vbTab, oCells))
            Next
            IO.File.WriteAllLines(FullName, oLines)
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Values As New Dictionary(Of Tuple(Of Integer, Integer), Object)

        ''' <summary>
        ''' The cell at 1-based row and column.
        ''' </summary>
        Public ReadOnly Property Cells(Row As Integer, Column As Integer) As Range
            Get
                Return New Range(Me, Row, Column)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One cell; formatting is kept on the object and not written.
    ''' </summary>
    Public Class Range
        Private ReadOnly _Sheet As Worksheet
        Private ReadOnly _Row As Integer
        Private ReadOnly _Column As Integer

        Friend Sub New(Sheet As Worksheet, Row As Integer, Column As Integer)
            _Sheet = Sheet
            _Row = Row
            _Column = Column
        End Sub

        Public Property Value As Object
            Get
                Dim oValue As Object = Nothing
                _Sheet.Values.TryGetValue(Tuple.Create(_Row, _Column), oValue)
                Return oValue
            End Get
            Set(value As Object)
                _Sheet.Values(Tuple.Create(_Row, _Column)) = value
            End Set
        End Property

        Public ReadOnly Property Font As New Font()
        Public ReadOnly Property Interior As New Interior()
        Public Property NumberFormat As Object
        Public Property HorizontalAlignment As Object

        Public ReadOnly Property Borders(Index As XlBordersIndex) As Border
            Get
                Return New Border()
            End Get
        End Property

        ''' <summary>
        ''' Column widths are not kept in a text file.
        ''' </summary>
        Public Function AutoFit() As Object
            Return True
        End Function
    End Class

    Public Class Font
        Public Property Bold As Object
    End Class

    Public Class Interior
        Public Property Color As Object
    End Class

    Public Class Border
        Public Property Color As Object
        Public Property LineStyle As Object
        Public Property Weight As Object
    End Class

End Namespace
