''' <summary>
''' Holds timed areas as a start plus a length in minutes, with Ende derived as Start plus Length,
''' and keeps a list of them sorted and free of overlaps. TimeAreaList's shadowing Add appends an
''' area, makes it the selection, sorts by start then end, and merges each area that starts at or
''' before the previous Ende; the selection is moved onto the merged result. Example: 08:00 for 60
''' minutes and 09:00 for 30 minutes touch, so they become 08:00 for 90 minutes, while an area lying
''' inside another is just dropped. Remove moves the selection to the previous area, else the next
''' one, else Nothing, before removing; both Add and Remove raise Changed. Because these members
''' shadow rather than override, calls made through a List(Of TimeArea) reference skip the merge and
''' the event. DayTimeAreaList stores a day and takes only the source areas starting on that date,
''' passing them through Add so they are merged too.
''' </summary>
Public Class TimeArea

    Public Sub New(ByVal Start As Date, ByVal Length As Integer)
        m_Start = Start
        m_Length = Length
    End Sub

    Private m_Start As Date
    Public Property Start() As Date
        Get
            Return m_Start
        End Get
        Set(ByVal value As Date)
            m_Start = value
        End Set
    End Property

    Private m_Length As Integer
    Public Property Length() As Integer
        Get
            Return m_Length
        End Get
        Set(ByVal value As Integer)
            m_Length = value
        End Set
    End Property

    Public ReadOnly Property Ende() As Date
        Get
            Return m_Start.AddMinutes(CDbl(m_Length))
        End Get
    End Property
End Class

Public Class TimeAreaList
    Inherits List(Of TimeArea)

    Private m_SelectedBereich As TimeArea

    Public Sub New()
        m_SelectedBereich = Nothing
    End Sub

    Public Shadows Sub Add(ByVal Bereich As TimeArea)
        MyBase.Add(Bereich)
        m_SelectedBereich = Bereich
        Me.Merge()
        RaiseEvent Changed()
    End Sub

    Public Shadows Function Remove(ByVal Bereich As TimeArea) As Object
        If m_SelectedBereich Is Bereich Then
            Dim index As Integer = Me.IndexOf(Bereich)
            If index > 0 Then
                m_SelectedBereich = Me(index - 1)
            ElseIf (Me.Count - 1) > index Then
                m_SelectedBereich = Me(index + 1)
            Else
                m_SelectedBereich = Nothing
            End If
        End If

        Dim ret As Boolean = MyBase.Remove(Bereich)
        RaiseEvent Changed()
        Return ret
    End Function

    Private Sub Merge()
        Me.Sort(New ZeitBereichsComparer)

        If Me.Count > 1 Then
            Dim i As Integer = 1
            Do While i < Me.Count
                If Me(i).Start <= Me(i - 1).Ende Then
                    If Me(i).Ende > Me(i - 1).Ende Then
                        Dim span As New TimeSpan(Me(i).Ende.Ticks - Me(i - 1).Start.Ticks)
                        Dim merged As New TimeArea(Me(i - 1).Start, CInt(span.TotalMinutes))
                        If m_SelectedBereich Is Me(i - 1) Then
                            m_SelectedBereich = merged
                        End If
                        Me(i - 1) = merged
                    End If
                    If m_SelectedBereich Is Me(i) Then
                        m_SelectedBereich = Me(i - 1)
                    End If
                    Me.RemoveAt(i)
                Else
                    i += 1
                End If
            Loop
        End If
    End Sub

    Public Property SelectedBereich() As TimeArea
        Get
            Return m_SelectedBereich
        End Get
        Set(ByVal value As TimeArea)
            m_SelectedBereich = value
        End Set
    End Property

    Private Class ZeitBereichsComparer
        Implements IComparer(Of TimeArea)

        Public Function Compare(ByVal x As TimeArea, ByVal y As TimeArea) As Integer Implements System.Collections.Generic.IComparer(Of TimeArea).Compare
            If x.Start = y.Start Then
                Return x.Ende.CompareTo(y.Ende)
            Else
                Return x.Start.CompareTo(y.Start)
            End If
        End Function
    End Class

    Public Event Changed()
End Class

Public Class DayTimeAreaList
    Inherits TimeAreaList

    Dim m_Datum As Date
    Public ReadOnly Property Datum As Date
        Get
            Return m_Datum
        End Get
    End Property

    Public Sub New(ByVal TagesDatum As Date, ByVal Source As List(Of TimeArea))
        m_Datum = TagesDatum

        For Each Area As TimeArea In Source
            If Area.Start.Date = TagesDatum.Date Then
                Add(Area)
            End If
        Next
    End Sub
End Class
