' Drives a WPF date picker with month, year and decade views, whose XAML binds to the control
' itself through DataContext. The five commands page the view or move between modes. Each handler
' sets DisplayDecade, DisplayYear, DisplayMonth and DisplayMode while IsChangingDisplayInfos is
' raised, then calls the shared ChangeDisplayInfo once. That method rebuilds the header, the week
' labels and the item collection for the active mode. Replacing VisibleDate or changing
' DisplayMode also triggers the rebuild, while clicking a day toggles it in SelectedDates and
' reports the change through DisplayDateChanged.
Imports System.Windows
Imports JalraTor.Controls.GroundControls.WPF.GlobalClasses

Public Class CSCalendar
    Inherits JalraTor.Controls.GroundControls.WPF.GlobalClasses.clsBaseUserControl


    ''' <summary>
    ''' Raised by _SelectDay after each toggle. The arguments carry either the removed date or the
    ''' added date, never both, so the event reports selection changes rather than navigation.
    ''' </summary>
    Public Event DisplayDateChanged As EventHandler(Of clsCalendarDateChangedEventArgs)

    ''' <summary>
    ''' Bound from the XAML through DataContext = Me. MoveDisplay takes a Boolean where True means
    ''' forward, the Select* commands take the clicked item's TargetDate, and SelectBack takes no
    ''' parameter.
    ''' </summary>
    Public ReadOnly Property Command_MoveDisplay As Input.ICommand
    Public ReadOnly Property Command_SelectYear As Input.ICommand
    Public ReadOnly Property Command_SelectMonth As Input.ICommand
    Public ReadOnly Property Command_SelectDay As Input.ICommand
    Public ReadOnly Property Command_SelectBack As Input.ICommand

    Public Sub New()
        InitializeComponent()

        ' Both collections must exist before SetDisplayDate runs, because the month grid calls
        ' VisibleDate.Contains for every cell. Assigning VisibleDate here also fires
        ' VisibleDate_Changed once, before any display values have been set.
        Me.SelectedDates = New ObjectModel.ObservableCollection(Of Date)
        Me.VisibleDate = New ObjectModel.ObservableCollection(Of Date)

        Me._Command_MoveDisplay = New clsCommandAction(Of Boolean)(AddressOf Me._MoveDisplay)
        Me._Command_SelectYear = New clsCommandAction(Of Date)(AddressOf Me._SelectYear)
        Me._Command_SelectMonth = New clsCommandAction(Of Date)(AddressOf Me._SelectMonth)
        Me._Command_SelectDay = New clsCommandAction(Of Date)(AddressOf Me._SelectDay)
        Me._Command_SelectBack = New clsCommandAction(AddressOf Me._SelectBack)

        ' Opens on the current month. SetDisplayDate also derives the decade, so a later step back
        ' into Decade mode starts from the range that contains today.
        Call Me.SetDisplayDate(Now, enumCSCalendarDisplayMode.Month)

        ' Self-binding: the XAML resolves the Command_* and Display* properties on this instance.
        Me.DataContext = Me
    End Sub



#Region "VisibleDate"

    ''' <summary>
    ''' Days that the month grid flags with IsVisibleDate. Only replacing the whole collection, as
    ''' SetVisibleDate does, reaches VisibleDate_Changed. Adding to or removing from the current
    ''' collection leaves the cell flags as they are until the next rebuild.
    ''' </summary>
    Public Property VisibleDate() As ObjectModel.ObservableCollection(Of Date)
        Get
            Return CType(GetValue(VisibleDateProperty), ObjectModel.ObservableCollection(Of Date))
        End Get
        Set(ByVal value As ObjectModel.ObservableCollection(Of Date))
            _SetValue(Of ObjectModel.ObservableCollection(Of Date))(VisibleDateProperty, value, "VisibleDate", Nothing)
        End Set
    End Property

    Public Shared Property VisibleDateProperty As DependencyProperty = DependencyProperty.Register(
        "VisibleDate", GetType(ObjectModel.ObservableCollection(Of Date)), GetType(CSCalendar),
        New PropertyMetadata(AddressOf VisibleDate_Changed))

    Private Shared Sub VisibleDate_Changed(d As System.Windows.DependencyObject, e As System.Windows.DependencyPropertyChangedEventArgs)
        If TypeOf d Is CSCalendar Then
            Dim Calendar As CSCalendar = CType(d, CSCalendar)

            Call CSCalendar.ChangeDisplayInfo(Calendar)
        End If
    End Sub


#End Region


    ''' <summary>
    ''' Toggled by _SelectDay. It is registered without a change callback and is not read by
    ''' ChangeDisplayInfo, so changing it never rebuilds the grid items.
    ''' </summary>
    Public Property SelectedDates() As ObjectModel.ObservableCollection(Of Date)
        Get
            Return CType(GetValue(SelectedDatesProperty), ObjectModel.ObservableCollection(Of Date))
        End Get
        Set(ByVal value As ObjectModel.ObservableCollection(Of Date))
            _SetValue(Of ObjectModel.ObservableCollection(Of Date))(SelectedDatesProperty, value, "SelectedDates", Nothing)
        End Set
    End Property

    Public Shared Property SelectedDatesProperty As DependencyProperty = DependencyProperty.Register(
        "SelectedDates", GetType(ObjectModel.ObservableCollection(Of Date)), GetType(CSCalendar))


    ''' <summary>
    ''' Toggles a clicked day: a date already present is removed, and an absent date is added.
    ''' Exactly one of RemoveDate and AddDate ends up set. For example, clicking a selected date
    ''' sends RemovedDate = that date and AddedDate = Nothing. Contains uses Date equality, so a
    ''' value with a time of day does not match the same day at midnight.
    ''' </summary>
    Private Sub _SelectDay(obj As Date)
        Dim Remove As Boolean = Me.SelectedDates.Contains(obj)

        Dim RemoveDate As Date? = Nothing
        Dim AddDate As Date? = Nothing

        If Remove = True Then
            Me.SelectedDates.Remove(obj)
            RemoveDate = obj
        Else
            Me.SelectedDates.Add(obj)
            AddDate = obj
        End If

        Dim e As New clsCalendarDateChangedEventArgs(RemoveDate, AddDate)
        RaiseEvent DisplayDateChanged(Me, e)

    End Sub

    ''' <summary>
    ''' Steps one level outward. Year goes to Decade, Decade stays put, and any other mode goes to
    ''' Year. The rebuild comes from ChangedDisplayMode, because IsChangingDisplayInfos is False
    ''' here.
    ''' </summary>
    Private Sub _SelectBack()
        Select Case Me.DisplayMode
            Case enumCSCalendarDisplayMode.Year
                Me.DisplayMode = enumCSCalendarDisplayMode.Decade

            Case enumCSCalendarDisplayMode.Decade

            Case Else
                Me.DisplayMode = enumCSCalendarDisplayMode.Year

        End Select

    End Sub

    ''' <summary>
    ''' Suppression flag. While it is True, ChangeDisplayInfo does nothing, so a handler can set
    ''' several display properties and rebuild once at the end with a consistent set, even though
    ''' each DisplayMode change fires ChangedDisplayMode. Whoever sets it must reset it to False
    ''' before calling ChangeDisplayInfo, or no later rebuild happens.
    ''' </summary>
    Private IsChangingDisplayInfos As Boolean = False

    ''' <summary>
    ''' Public entry for jumping the view. The decade is the year rounded down to a multiple of ten,
    ''' e.g. 2024 - 2024 Mod 10 = 2020. The closing ChangeDisplayInfo call is needed because
    ''' ChangedDisplayMode was suppressed. That callback would not fire at all if Mode equals the
    ''' current DisplayMode.
    ''' </summary>
    Public Sub SetDisplayDate(TargetDate As Date, Mode As enumCSCalendarDisplayMode)
        Me.IsChangingDisplayInfos = True

        Me.DisplayDecade = TargetDate.Year - TargetDate.Year Mod 10
        Me.DisplayYear = TargetDate.Year
        Me.DisplayMonth = TargetDate.Month
        Me.DisplayMode = Mode

        Me.IsChangingDisplayInfos = False
        Call CSCalendar.ChangeDisplayInfo(Me)
    End Sub


    ''' <summary>
    ''' Builds an inclusive day-by-day list, e.g. the 3rd to the 5th gives three dates, and
    ''' StartDate after EndDate gives an empty list. Dates keep any time of day they carry, while
    ''' the grid looks up midnight values, so only midnight dates get flagged. Assigning the new
    ''' list fires VisibleDate_Changed and rebuilds.
    ''' </summary>
    Public Sub SetVisibleDate(StartDate As Date, EndDate As Date)
        Dim MyNewList As New ObjectModel.ObservableCollection(Of Date)

        If StartDate <= EndDate Then
            Dim MyIntDate As Date = StartDate
            While MyIntDate <= EndDate
                MyNewList.Add(MyIntDate)
                MyIntDate = MyIntDate.AddDays(1)
            End While
        End If

        Me.VisibleDate = MyNewList
    End Sub

    ''' <summary>
    ''' Day cells for Month mode: 42 items, six weeks starting on a Monday.
    ''' </summary>
    Public Property DisplayItems As ObjectModel.ObservableCollection(Of vcCalendarSelectItem)
        Get
            Return CType(Me.GetValue(DisplayItemsProperty), ObjectModel.ObservableCollection(Of vcCalendarSelectItem))
        End Get
        Set(ByVal value As ObjectModel.ObservableCollection(Of vcCalendarSelectItem))
            Me._SetValue(Of ObjectModel.ObservableCollection(Of vcCalendarSelectItem))(DisplayItemsProperty, value, "DisplayItems", Nothing)
        End Set
    End Property

    Public Shared Property DisplayItemsProperty As DependencyProperty = DependencyProperty.Register(
        "DisplayItems", GetType(ObjectModel.ObservableCollection(Of vcCalendarSelectItem)),
        GetType(CSCalendar))


    ''' <summary>
    ''' Month cells for Year mode: 16 items, from January of DisplayYear through April of the
    ''' following year.
    ''' </summary>
    Public Property DisplayItemsMonth As ObjectModel.ObservableCollection(Of vcCalendarSelectItem)
        Get
            Return CType(Me.GetValue(DisplayItemsMonthProperty), ObjectModel.ObservableCollection(Of vcCalendarSelectItem))
        End Get
        Set(ByVal value As ObjectModel.ObservableCollection(Of vcCalendarSelectItem))
            Me._SetValue(Of ObjectModel.ObservableCollection(Of vcCalendarSelectItem))(DisplayItemsMonthProperty, value, "DisplayItemsMonth", Nothing)
        End Set
    End Property

    Public Shared Property DisplayItemsMonthProperty As DependencyProperty = DependencyProperty.Register(
        "DisplayItemsMonth", GetType(ObjectModel.ObservableCollection(Of vcCalendarSelectItem)),
        GetType(CSCalendar))


    ''' <summary>
    ''' Year cells for Decade mode: 16 items, from DisplayDecade - 3 to DisplayDecade + 12.
    ''' </summary>
    Public Property DisplayItemsYear As ObjectModel.ObservableCollection(Of vcCalendarSelectItem)
        Get
            Return CType(Me.GetValue(DisplayItemsYearProperty), ObjectModel.ObservableCollection(Of vcCalendarSelectItem))
        End Get
        Set(ByVal value As ObjectModel.ObservableCollection(Of vcCalendarSelectItem))
            Me._SetValue(Of ObjectModel.ObservableCollection(Of vcCalendarSelectItem))(DisplayItemsYearProperty, value, "DisplayItemsYear", Nothing)
        End Set
    End Property

    Public Shared Property DisplayItemsYearProperty As DependencyProperty = DependencyProperty.Register(
        "DisplayItemsYear", GetType(ObjectModel.ObservableCollection(Of vcCalendarSelectItem)),
        GetType(CSCalendar))


    ''' <summary>
    ''' Drill-down from a Year-mode month cell. Takes the year and month from the cell's TargetDate
    ''' and shows that month, leaving DisplayDecade as it was.
    ''' </summary>
    Private Sub _SelectMonth(TargetMonth As Date)
        Me.IsChangingDisplayInfos = True

        Me.DisplayYear = TargetMonth.Year
        Me.DisplayMonth = TargetMonth.Month
        Me.DisplayMode = enumCSCalendarDisplayMode.Month

        Me.IsChangingDisplayInfos = False
        Call CSCalendar.ChangeDisplayInfo(Me)
    End Sub

    ''' <summary>
    ''' Drill-down from a Decade-mode year cell. Switches to Year mode for TargetYear.Year and
    ''' leaves DisplayMonth and DisplayDecade unchanged.
    ''' </summary>
    Private Sub _SelectYear(TargetYear As Date)
        Me.IsChangingDisplayInfos = True

        Me.DisplayYear = TargetYear.Year
        Me.DisplayMode = enumCSCalendarDisplayMode.Year

        Me.IsChangingDisplayInfos = False
        Call CSCalendar.ChangeDisplayInfo(Me)
    End Sub

    ''' <summary>
    ''' Pages by one unit of the current mode. DoMoveRight = True steps forward and False steps
    ''' back.
    ''' </summary>
    Private Sub _MoveDisplay(DoMoveRight As Boolean)
        Me.IsChangingDisplayInfos = True

        Select Case Me.DisplayMode
            Case enumCSCalendarDisplayMode.Decade
                ' Decade mode moves ten years, e.g. 2020 becomes 2030 or 2010.
                Me.DisplayDecade = Me.DisplayDecade + 10 * If(DoMoveRight = True, 1, -1)
            Case enumCSCalendarDisplayMode.Year
                Me.DisplayYear = Me.DisplayYear + 1 * If(DoMoveRight = True, 1, -1)
                ' Keeps the decade in step, so that a later SelectBack into Decade mode shows the
                ' range containing the year, e.g. moving from 2029 to 2030 gives decade 2030.
                Me.DisplayDecade = Me.DisplayYear - Me.DisplayYear Mod 10
            Case Else
                ' Month mode wraps across years: December forward becomes January of DisplayYear +
                ' 1, and January back becomes December of DisplayYear - 1.
                If DoMoveRight = True Then
                    If Me.DisplayMonth + 1 > 12 Then
                        Me.DisplayYear = Me.DisplayYear + 1
                        Me.DisplayMonth = 1
                    Else
                        Me.DisplayMonth = Me.DisplayMonth + 1
                    End If
                Else
                    If Me.DisplayMonth - 1 < 1 Then
                        Me.DisplayYear = Me.DisplayYear - 1
                        Me.DisplayMonth = 12
                    Else
                        Me.DisplayMonth = Me.DisplayMonth - 1
                    End If
                End If
                Me.DisplayDecade = Me.DisplayYear - Me.DisplayYear Mod 10
        End Select

        Me.IsChangingDisplayInfos = False
        Call CSCalendar.ChangeDisplayInfo(Me)
    End Sub


    ''' <summary>
    ''' Stays a multiple of ten, since every assignment either subtracts Year Mod 10 or adds or
    ''' subtracts 10.
    ''' </summary>
    Public Property DisplayDecade As Integer
        Get
            Return CType(Me.GetValue(DisplayDecadeProperty), Integer)
        End Get
        Set(ByVal value As Integer)
            Me._SetValue(Of Integer)(DisplayDecadeProperty, value, "DisplayDecade", Nothing)
        End Set
    End Property

    Public Shared Property DisplayDecadeProperty As DependencyProperty = DependencyProperty.Register(
        "DisplayDecade", GetType(Integer),
        GetType(CSCalendar))


    Public Property DisplayYear As Integer
        Get
            Return CType(Me.GetValue(DisplayYearProperty), Integer)
        End Get
        Set(ByVal value As Integer)
            Me._SetValue(Of Integer)(DisplayYearProperty, value, "DisplayYear", Nothing)
        End Set
    End Property

    Public Shared Property DisplayYearProperty As DependencyProperty = DependencyProperty.Register(
        "DisplayYear", GetType(Integer),
        GetType(CSCalendar))


    Public Property DisplayMonth As Integer
        Get
            Return CType(Me.GetValue(DisplayMonthProperty), Integer)
        End Get
        Set(ByVal value As Integer)
            Me._SetValue(Of Integer)(DisplayMonthProperty, value, "DisplayMonth", Nothing)
        End Set
    End Property

    Public Shared Property DisplayMonthProperty As DependencyProperty = DependencyProperty.Register(
        "DisplayMonth", GetType(Integer),
        GetType(CSCalendar))


    Public Property DisplayMode As enumCSCalendarDisplayMode
        Get
            Return CType(Me.GetValue(DisplayModeProperty), enumCSCalendarDisplayMode)
        End Get
        Set(ByVal value As enumCSCalendarDisplayMode)
            Me._SetValue(Of enumCSCalendarDisplayMode)(DisplayModeProperty, value, "DisplayMode", Nothing)
        End Set
    End Property

    Public Shared Property DisplayModeProperty As DependencyProperty = DependencyProperty.Register(
        "DisplayMode", GetType(enumCSCalendarDisplayMode),
        GetType(CSCalendar), New PropertyMetadata(AddressOf ChangedDisplayMode))

    ''' <summary>
    ''' A DisplayMode change from outside, such as a binding, rebuilds at once unless a handler has
    ''' raised IsChangingDisplayInfos. Setting the same value again raises no callback.
    ''' </summary>
    Private Shared Sub ChangedDisplayMode(d As System.Windows.DependencyObject, e As System.Windows.DependencyPropertyChangedEventArgs)
        If TypeOf d Is CSCalendar Then
            Dim Calendar As CSCalendar = CType(d, CSCalendar)

            Call CSCalendar.ChangeDisplayInfo(Calendar)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the content for the current DisplayMode and assigns a fresh collection, so bindings
    ''' see a property change rather than item-by-item updates. Only the collection for the active
    ''' mode is replaced, and the other two keep their last contents.
    ''' </summary>
    Private Shared Sub ChangeDisplayInfo(Calendar As CSCalendar)
        If Calendar.IsChangingDisplayInfos = False Then
            Select Case Calendar.DisplayMode
                Case enumCSCalendarDisplayMode.Decade
                    ' The header spans the ten years, e.g. decade 2020 gives "2020 - 2029".
                    Calendar.DisplayHeader = CStr(Calendar.DisplayDecade) & " - " & CStr(Calendar.DisplayDecade + 9)

                    Dim MyStartYear, MyEndYear, MyActualYear As Integer
                    Dim MyActualItems As ObjectModel.ObservableCollection(Of vcCalendarSelectItem)

                    MyActualItems = New ObjectModel.ObservableCollection(Of vcCalendarSelectItem)

                    ' Sixteen cells pad the decade with three years before and two after, e.g.
                    ' 2017 to 2032 for decade 2020. Every New Date below is valid only while
                    ' DisplayDecade lies between 4 and 9987.
                    MyStartYear = Calendar.DisplayDecade - 3
                    MyEndYear = Calendar.DisplayDecade + 12

                    For MyActualYear = MyStartYear To MyEndYear
                        Dim MyItem As New vcCalendarSelectItem

                        MyItem.DisplayText = CStr(MyActualYear)
                        MyItem.IsEnabled = True
                        MyItem.ItemType = enumCSCalendarDisplayMode.Decade
                        MyItem.TargetDate = New Date(MyActualYear, 1, 1)

                        MyActualItems.Add(MyItem)
                    Next

                    Calendar.DisplayItemsYear = MyActualItems
                Case enumCSCalendarDisplayMode.Year
                    ' DisplayYear is an Integer, turned into the String header by implicit
                    ' conversion.
                    Calendar.DisplayHeader = Calendar.DisplayYear

                    Dim MyActualMonth As Integer
                    Dim MyActualItems As ObjectModel.ObservableCollection(Of vcCalendarSelectItem)
                    ' Month abbreviations always come from the de-de culture, whatever the UI
                    ' culture is.
                    Dim Ci As New System.Globalization.CultureInfo("de-de")

                    MyActualItems = New ObjectModel.ObservableCollection(Of vcCalendarSelectItem)

                    For MyActualMonth = 1 To 16
                        Dim MyItem As New vcCalendarSelectItem
                        Dim MyDate As Date

                        ' Items 13 to 16 roll into the following year, giving January to April of
                        ' DisplayYear + 1, so DisplayYear must stay below 9999 here.
                        If MyActualMonth <= 12 Then
                            MyDate = New Date(Calendar.DisplayYear, MyActualMonth, 1)
                        Else
                            MyDate = New Date(Calendar.DisplayYear + 1, MyActualMonth - 12, 1)
                        End If

                        MyItem.DisplayText = Ci.DateTimeFormat.GetAbbreviatedMonthName(MyDate.Month)
                        MyItem.IsEnabled = True
                        MyItem.ItemType = enumCSCalendarDisplayMode.Year
                        MyItem.TargetDate = MyDate

                        MyActualItems.Add(MyItem)
                    Next

                    Calendar.DisplayItemsMonth = MyActualItems
                Case Else
                    ' Month mode builds nothing unless the month is 1 to 12 and the year is 1951
                    ' to 9998. Outside that range the previous header and items stay, which also
                    ' covers a month still at its Integer default of 0.
                    If Calendar.DisplayMonth >= 1 And Calendar.DisplayMonth <= 12 And Calendar.DisplayYear > 1950 And Calendar.DisplayYear < 9999 Then
                        ' The full month name from the de-de culture, followed by the year.
                        Calendar.DisplayHeader = System.Globalization.CultureInfo.GetCultureInfo("de-de").DateTimeFormat.GetMonthName(Calendar.DisplayMonth) & " " & CStr(Calendar.DisplayYear)

                        Dim FirstDate As New Date(Calendar.DisplayYear, Calendar.DisplayMonth, 1)

                        Dim LastDate As Date = New Date(Calendar.DisplayYear, Calendar.DisplayMonth, 1)
                        LastDate = LastDate.AddMonths(1)
                        LastDate = LastDate.AddDays(-1)

                        ' Backs up to the Monday on or before the 1st, so the grid's first column
                        ' is Monday. If the 1st is a Monday, the grid starts on it. For example,
                        ' March 2024 begins on a Friday, so the grid starts on Monday 26 February.
                        While FirstDate.DayOfWeek <> DayOfWeek.Monday
                            FirstDate = FirstDate.AddDays(-1)
                        End While

                        Dim MyActualDay As Date
                        Dim MyActualItems As ObjectModel.ObservableCollection(Of vcCalendarSelectItem)
                        MyActualDay = FirstDate

                        ' The grid is always 42 cells, or six weeks, so it ends 41 days after its
                        ' first Monday. For example, 26 February 2024 + 41 days = 7 April 2024,
                        ' which includes leading and trailing days from the neighbouring months.
                        LastDate = FirstDate.AddDays(41)

                        ' Each row label is the Week that mdlDate.GetWeekOfYear returns for that
                        ' row's Monday, at offsets of 0, 7, 14, 21, 28 and 35 days. The value is
                        ' stored in a String property through implicit conversion.
                        Calendar.DisplayWeek1 = JalraTor.[Shared].SharedFunction.Calendar.[Date].mdlDate.GetWeekOfYear(FirstDate.AddDays(0)).Week
                        Calendar.DisplayWeek2 = JalraTor.[Shared].SharedFunction.Calendar.[Date].mdlDate.GetWeekOfYear(FirstDate.AddDays(7)).Week
                        Calendar.DisplayWeek3 = JalraTor.[Shared].SharedFunction.Calendar.[Date].mdlDate.GetWeekOfYear(FirstDate.AddDays(14)).Week
                        Calendar.DisplayWeek4 = JalraTor.[Shared].SharedFunction.Calendar.[Date].mdlDate.GetWeekOfYear(FirstDate.AddDays(21)).Week
                        Calendar.DisplayWeek5 = JalraTor.[Shared].SharedFunction.Calendar.[Date].mdlDate.GetWeekOfYear(FirstDate.AddDays(28)).Week
                        Calendar.DisplayWeek6 = JalraTor.[Shared].SharedFunction.Calendar.[Date].mdlDate.GetWeekOfYear(FirstDate.AddDays(35)).Week

                        MyActualItems = New ObjectModel.ObservableCollection(Of vcCalendarSelectItem)

                        While MyActualDay <= LastDate
                            ' Cells from the neighbouring months are enabled too. IsCurrentDate
                            ' compares the cell with today's date, and IsVisibleDate looks up the
                            ' cell's midnight date in VisibleDate.
                            MyActualItems.Add(New vcCalendarSelectItem With {
                                              .DisplayText = CStr(MyActualDay.Day),
                                              .IsEnabled = True,
                                              .ItemType = enumCSCalendarDisplayMode.Month,
                                              .TargetDate = MyActualDay,
                                              .IsCurrentDate = (MyActualDay.Date = Now.Date),
                                              .IsVisibleDate = Calendar.VisibleDate.Contains(MyActualDay.Date)
                                              })

                            MyActualDay = MyActualDay.AddDays(1)
                        End While

                        Calendar.DisplayItems = MyActualItems

                    End If
            End Select
        End If
    End Sub


    ''' <summary>
    ''' Title text, written by ChangeDisplayInfo for the active mode.
    ''' </summary>
    Public Property DisplayHeader As String
        Get
            Return CType(Me.GetValue(DisplayHeaderProperty), String)
        End Get
        Set(ByVal value As String)
            Me._SetValue(Of String)(DisplayHeaderProperty, value, "DisplayHeader", Nothing)
        End Set
    End Property

    Public Shared Property DisplayHeaderProperty As DependencyProperty = DependencyProperty.Register(
        "DisplayHeader", GetType(String),
        GetType(CSCalendar))


    ''' <summary>
    ''' Week-number labels for the six rows of the month grid, top to bottom. They are written only
    ''' while rebuilding in Month mode.
    ''' </summary>
    Public Property DisplayWeek1 As String
        Get
            Return CType(Me.GetValue(DisplayWeek1Property), String)
        End Get
        Set(ByVal value As String)
            Me._SetValue(Of String)(DisplayWeek1Property, value, "DisplayWeek1", Nothing)
        End Set
    End Property

    Public Shared Property DisplayWeek1Property As DependencyProperty = DependencyProperty.Register(
        "DisplayWeek1", GetType(String),
        GetType(CSCalendar))


    Public Property DisplayWeek2 As String
        Get
            Return CType(Me.GetValue(DisplayWeek2Property), String)
        End Get
        Set(ByVal value As String)
            Me._SetValue(Of String)(DisplayWeek2Property, value, "DisplayWeek2", Nothing)
        End Set
    End Property

    Public Shared Property DisplayWeek2Property As DependencyProperty = DependencyProperty.Register(
        "DisplayWeek2", GetType(String),
        GetType(CSCalendar))


    Public Property DisplayWeek3 As String
        Get
            Return CType(Me.GetValue(DisplayWeek3Property), String)
        End Get
        Set(ByVal value As String)
            Me._SetValue(Of String)(DisplayWeek3Property, value, "DisplayWeek3", Nothing)
        End Set
    End Property

    Public Shared Property DisplayWeek3Property As DependencyProperty = DependencyProperty.Register(
        "DisplayWeek3", GetType(String),
        GetType(CSCalendar))


    Public Property DisplayWeek4 As String
        Get
            Return CType(Me.GetValue(DisplayWeek4Property), String)
        End Get
        Set(ByVal value As String)
            Me._SetValue(Of String)(DisplayWeek4Property, value, "DisplayWeek4", Nothing)
        End Set
    End Property

    Public Shared Property DisplayWeek4Property As DependencyProperty = DependencyProperty.Register(
        "DisplayWeek4", GetType(String),
        GetType(CSCalendar))


    Public Property DisplayWeek5 As String
        Get
            Return CType(Me.GetValue(DisplayWeek5Property), String)
        End Get
        Set(ByVal value As String)
            Me._SetValue(Of String)(DisplayWeek5Property, value, "DisplayWeek5", Nothing)
        End Set
    End Property

    Public Shared Property DisplayWeek5Property As DependencyProperty = DependencyProperty.Register(
        "DisplayWeek5", GetType(String),
        GetType(CSCalendar))


    Public Property DisplayWeek6 As String
        Get
            Return CType(Me.GetValue(DisplayWeek6Property), String)
        End Get
        Set(ByVal value As String)
            Me._SetValue(Of String)(DisplayWeek6Property, value, "DisplayWeek6", Nothing)
        End Set
    End Property

    Public Shared Property DisplayWeek6Property As DependencyProperty = DependencyProperty.Register(
        "DisplayWeek6", GetType(String),
        GetType(CSCalendar))

    ''' <summary>
    ''' Payload of DisplayDateChanged. The setters are private and the constructor is Friend, so the
    ''' values are fixed when the object is created inside this assembly. As built by _SelectDay,
    ''' exactly one of the two dates is non-null.
    ''' </summary>
    Public Class clsCalendarDateChangedEventArgs
        Private _AddedDate As Date?
        Private _RemovedDate As Date?

        Public Property AddedDate As Date?
            Get
                Return _AddedDate
            End Get
            Private Set(value As Date?)
                _AddedDate = value
            End Set
        End Property

        Public Property RemovedDate As Date?
            Get
                Return _RemovedDate
            End Get
            Private Set(value As Date?)
                _RemovedDate = value
            End Set
        End Property

        ''' <summary>
        ''' The removed date comes first and the added date second, matching the call in _SelectDay.
        ''' </summary>
        Friend Sub New(newRemovedDate As Date?, newAddedDate As Date?)
            Me.RemovedDate = newRemovedDate
            Me.AddedDate = newAddedDate
        End Sub
    End Class

End Class
