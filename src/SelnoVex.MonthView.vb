' Shows a month of the Persian calendar as a 6 by 7 grid of 42 day buttons. Each cell of the shown
' month carries small labels with its Gregorian day and its lunar day. ThisDate and _FarsiDate
' hold the shown or selected day, and ShowMonth updates both before it clears and refills the
' grid. A day click goes through SelectDay, which may page to a neighbouring month for a grey
' cell, and then raises BeforeClicked and AfterClicked around the date strings it sets. The year
' and month pickers pass the chosen year through Year1, and every lookup finds cells by the name
' "BtnDay" plus a number, which LocateControls assigns.
Imports DevComponents.DotNetBar
Partial Public Class SelnoVex
    ''' <summary>
    ''' Turns a Persian "yyyy/MM/dd" string into a lunar date string and sets GHamari_Event to its
    ''' unpadded "month/day". The Persian parts go to persian_islamic, and the string is built from
    ''' the three variables as that call leaves them. With Change_Ghamari set, the date is first
    ''' shifted by AddDay1 or by ReduceDay1 days. If both flags are set, the reduce result wins
    ''' because it runs last. If neither is set, the result is "" and GHamari_Event keeps its value.
    ''' </summary>
    Private Function S2G_Full(ByVal SH_Date As String) As String
        Dim Syear, Sday, Smonth As Integer
        Dim date2 As Date
        Dim Peg As New System.Globalization.PersianCalendar
        Dim tmp As String = ""

        Select Case Change_Ghamari
            Case False
                date2 = S2M(SH_Date)
                Syear = Peg.GetYear(date2)
                Smonth = Peg.GetMonth(date2)
                Sday = Peg.GetDayOfMonth(date2)
                persian_islamic(Syear, Smonth, Sday)
                tmp = Syear & "/" & Format(Smonth, "00") & "/" & Format(Sday, "00")
                ' GHamari_Event has no padding, so month 9 and day 5 give "9/5", while the
                ' returned string has "09/05".
                GHamari_Event = Smonth & "/" & Sday
                Return tmp
            Case True

                If EnableAdd = True Then
                    date2 = S2M(SH_Date)
                    ' The shift is applied before the lunar conversion, so an AddDay1 of 1 gives
                    ' the lunar values of the following day.
                    date2 = date2.AddDays(AddDay1)
                    Syear = Peg.GetYear(date2)
                    Smonth = Peg.GetMonth(date2)
                    Sday = Peg.GetDayOfMonth(date2)
                    persian_islamic(Syear, Smonth, Sday)
                    tmp = Syear & "/" & Format(Smonth, "00") & "/" & Format(Sday, "00")
                    GHamari_Event = Smonth & "/" & Sday

                End If
                If EnableReduce = True Then
                    date2 = S2M(SH_Date)
                    ' ReduceDay1 is taken off, so a positive ReduceDay1 moves the date backward.
                    date2 = date2.AddDays(-ReduceDay1)
                    Syear = Peg.GetYear(date2)
                    Smonth = Peg.GetMonth(date2)
                    Sday = Peg.GetDayOfMonth(date2)
                    persian_islamic(Syear, Smonth, Sday)
                    tmp = Syear & "/" & Format(Smonth, "00") & "/" & Format(Sday, "00")
                    GHamari_Event = Smonth & "/" & Sday
                End If
                Return tmp
        End Select
    End Function
    ''' <summary>
    ''' Gives the Persian date of MDate as "yyyy/MM/dd".
    ''' </summary>
    Private Function M2S(ByVal MDate As Date) As String
        Dim Peg As New System.Globalization.PersianCalendar
        Return Peg.GetYear(MDate) & "/" & Format(Peg.GetMonth(MDate), "00") & "/" & Format(Peg.GetDayOfMonth(MDate), "00")
    End Function
    ''' <summary>
    ''' Gives the Date of a Persian "yyyy/MM/dd" string.
    ''' </summary>
    Private Function S2M(ByVal SH_Date As String) As Date
        Dim Peg As New System.Globalization.PersianCalendar
        Dim Part() As String = SH_Date.Split("/"c)
        ' The three string parts go into Integer parameters and VB converts them, so "1403/7/1"
        ' works as well as a padded string. A string with fewer than two slashes has no Part(2)
        ' and fails.
        Return Peg.ToDateTime(Part(0), Part(1), Part(2), 0, 0, 0, 0)
    End Function
    ''' <summary>
    ''' Gives the lunar day of the month for the grid's small label, from the lunar date that
    ''' S2G_Full gives, shift included. GHamari_Event keeps the value it had.
    ''' </summary>
    Private Function S2G(ByVal SH_Date As String) As String
        Dim OldEvent As String = GHamari_Event
        Dim tmp As String = S2G_Full(SH_Date)
        GHamari_Event = OldEvent
        ' InStrRev finds the last slash, so "1446/03/05" gives "5". An empty S2G_Full result has
        ' no slash, Mid starts at 1, and the label is blank.
        Return Mid(tmp, InStrRev(tmp, "/") + 1).TrimStart("0"c)
    End Function
    ''' <summary>
    ''' When the control loads it lays out its grid, fills the current month and selects today.
    ''' </summary>
    Private Sub SelnoVex_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' LocateControls must come first, since it names and places the cells that FillThisMonth
        ' finds by name and positions labels against. Location_Control must follow it, or the
        ' width of 37 set there would stand. Today runs last because it selects within the filled
        ' grid.
        LocateControls()
        Location_Control()
        FillThisMonth()
        Today()
    End Sub
    Private Sub btnNextMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextMonth.Click, ButtonX1.Click
        Dim Peg As New System.Globalization.PersianCalendar
        ' PersianCalendar.AddMonths keeps the day where the target month has it and otherwise uses
        ' that month's last day, so ShowMonth always gets a valid date.
        ShowMonth(Peg.AddMonths(ThisDate, 1))
    End Sub
    Private Sub btnPriorMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPriorMonth.Click, ButtonX2.Click
        Dim Peg As New System.Globalization.PersianCalendar
        ShowMonth(Peg.AddMonths(ThisDate, -1))
    End Sub
    ''' <summary>
    ''' Clears the old month's colours, then fills the month of NewDate. _FarsiDate follows, so
    ''' SelectDay reads the year and month shown.
    ''' </summary>
    Private Sub ShowMonth(ByVal NewDate As Date)
        ThisDate = NewDate
        _FarsiDate = M2S(NewDate)
        ClearAllSelection()
        FillThisMonth()
    End Sub
    ''' <summary>
    ''' A click on a day cell selects its day, a grey one in its own month, and hands the host the
    ''' day's Persian, Gregorian and lunar dates as "month/day".
    ''' </summary>
    Private Sub BtnDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            BtnDay1.Click, BtnDay2.Click, BtnDay3.Click, BtnDay4.Click, BtnDay5.Click, BtnDay6.Click, BtnDay7.Click, _
            BtnDay8.Click, BtnDay9.Click, BtnDay10.Click, BtnDay11.Click, BtnDay12.Click, BtnDay13.Click, BtnDay14.Click, _
            BtnDay15.Click, BtnDay16.Click, BtnDay17.Click, BtnDay18.Click, BtnDay19.Click, BtnDay20.Click, BtnDay21.Click, _
            BtnDay22.Click, BtnDay23.Click, BtnDay24.Click, BtnDay25.Click, BtnDay26.Click, BtnDay27.Click, BtnDay28.Click, _
            BtnDay29.Click, BtnDay30.Click, BtnDay31.Click, BtnDay32.Click, BtnDay33.Click, BtnDay34.Click, BtnDay35.Click, _
            BtnDay36.Click, BtnDay37.Click, BtnDay38.Click, BtnDay39.Click, BtnDay40.Click, BtnDay41.Click, BtnDay42.Click
        Dim Peg As New System.Globalization.PersianCalendar
        Dim Cell As DevComponents.DotNetBar.ButtonX = sender
        ' Handlers of AfterClicked see SHamsi_Event, Miladi_Event and GHamari_Event already
        ' updated for this click. Handlers of BeforeClicked still see the previous values.
        RaiseEvent BeforeClicked(Me, e)
        ' Grey cells repeat numbers of the shown month, so the cell's shade tells SelectDay which
        ' of the two cells was clicked.
        SelectDay(Cell.Text, Cell.ForeColor = Color.DarkGray)
        ' ThisDate is read after SelectDay has set _ThisDate to the clicked day, even when that
        ' day belongs to a neighbouring month.
        SHamsi_Event = Peg.GetMonth(ThisDate) & "/" & Peg.GetDayOfMonth(ThisDate)
        Miladi_Event = ThisDate.Month & "/" & ThisDate.Day
        ' Called only for its effect on GHamari_Event, and the returned lunar string is dropped.
        S2G_Full(_FarsiDate)
        RaiseEvent AfterClicked(Me, e)
    End Sub
    ''' <summary>
    ''' The today link goes back to today's month and selects today, from whatever month is shown.
    ''' </summary>
    Private Sub lblTodayTitle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblTodayTitle.LinkClicked
        ' ShowMonth runs first so that _FarsiDate names today's month, and Today's SelectDay then
        ' finds today's number in the month now shown.
        ShowMonth(Date.Now)
        Today()
    End Sub
    ''' <summary>
    ''' The title opens the year picker over the calendar.
    ''' </summary>
    Private Sub lblTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTitle.Click
        RibbonYear.Location = New System.Drawing.Point(0, 0)
        RibbonYear.BringToFront()
        RibbonYear.Visible = True
    End Sub
    Private Sub BtnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNext.Click
        ' BtnYear9 holds the last year on the page, so 1404 to 1412 moves on to 1413 to 1421. The
        ' string Text plus 1 is numeric addition in VB.
        LabelYears(BtnYear9.Text + 1)
    End Sub
    Private Sub BtnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBack.Click
        ' A page of 1404 to 1412 moves back to 1395 to 1403.
        LabelYears(BtnYear1.Text - 9)
    End Sub
    ''' <summary>
    ''' Labels the nine year buttons, and their tooltips, with nine years from FirstYear on.
    ''' </summary>
    Private Sub LabelYears(ByVal FirstYear As Integer)
        Dim i As Integer
        For i = 1 To 9
            ' Buttons are found by name inside RibbonYear, so they must be named BtnYear1 to
            ' BtnYear9 there.
            Me.RibbonYear.Controls("BtnYear" & i).Text = FirstYear + i - 1
            ToolTip1.SetToolTip(Me.RibbonYear.Controls("BtnYear" & i), Me.RibbonYear.Controls("BtnYear" & i).Text)
        Next
    End Sub
    ''' <summary>
    ''' A year button keeps its year in Year1 and opens the month picker in the year picker's place.
    ''' </summary>
    Private Sub BtnYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            BtnYear1.Click, BtnYear2.Click, BtnYear3.Click, BtnYear4.Click, BtnYear5.Click, _
            BtnYear6.Click, BtnYear7.Click, BtnYear8.Click, BtnYear9.Click
        ' Year1 takes the button's text through late binding, and BtnMonth_Click reads it to build
        ' the month's first day.
        Year1 = sender.Text
        RibbonYear.Visible = False
        RibbonMonth.Location = RibbonYear.Location
        RibbonMonth.BringToFront()
        RibbonMonth.Visible = True
    End Sub
    ''' <summary>
    ''' A month button, its Tag the month's number, shows that month of the year in Year1.
    ''' </summary>
    Private Sub BtnMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            BtnMonth1.Click, BtnMonth2.Click, BtnMonth3.Click, BtnMonth4.Click, BtnMonth5.Click, BtnMonth6.Click, _
            BtnMonth7.Click, BtnMonth8.Click, BtnMonth9.Click, BtnMonth10.Click, BtnMonth11.Click, BtnMonth12.Click
        RibbonMonth.Visible = False
        ' For a Year1 of 1403 and a Tag of 7, this builds "1403/7/01", which S2M accepts unpadded,
        ' and gives the first day of month 7.
        ShowMonth(S2M(Year1 & "/" & sender.Tag & "/01"))
    End Sub
    Public Sub Today()
        Dim tmp As String
        Dim day, month, year As String
        Dim MyYear As Integer
        Dim Peg As New System.Globalization.PersianCalendar
        year = Peg.GetYear(System.DateTime.Now).ToString
        month = Peg.GetMonth(System.DateTime.Now).ToString
        day = Peg.GetDayOfMonth(System.DateTime.Now).ToString
        MyYear = year
        tmp = year & "/" & Format(Val(month), "00") & "/" & Format(Val(day), "00")
        lblTodayTitle.Text = "امروز : " & tmp
        ' The day number is matched in the year and month that _FarsiDate names, so this selects
        ' today only while today's month is the one shown.
        BtnToday = SelectDay(day)
        ' P_Day_Today is padded "yyyy/MM/dd", while P_Day_select holds the unpadded day number.
        P_Day_Today = tmp
        P_Day_select = day
        ' The nine year buttons show the nine years after this one. Year 1403 labels BtnYear1 to
        ' BtnYear9 as 1404 to 1412.
        LabelYears(MyYear + 1)
    End Sub
    Private Sub ClearAllSelection()
        Dim Ctr As Integer
        ' FillThisMonth gives grey cells Orange or Magenta colour tables and never sets Blue back,
        ' so this reset must come before each refill. The small labels go to fixed tops of 432 and
        ' 480, and FillThisMonth moves back only the labels of in-month cells.
        For Ctr = 1 To 42
            CType(Me.Controls("BtnDay" & Ctr), DevComponents.DotNetBar.ButtonX).ColorTable = DevComponents.DotNetBar.eButtonColor.Blue
            If CType(Me.Controls("BtnDay" & Ctr), DevComponents.DotNetBar.ButtonX).Checked Then CType(Me.Controls("BtnDay" & Ctr), DevComponents.DotNetBar.ButtonX).Checked = False
            Me.Controls("lblMiLDay" & Ctr).Top = 432
            Me.Controls("lblGHDay" & Ctr).Top = 480
        Next
    End Sub
    Public Sub ClearSelection()

        Dim index As String
        ' SelectedDay is looked up among non-grey cells only. If no cell bears that number, index
        ' is "" and nothing changes. The cell is not unchecked here.
        index = FindControlIndex(SelectedDay)
        If index <> "" Then Me.Controls(index).ForeColor = Color.Black

    End Sub
    ''' <summary>
    ''' Selects the cell showing day TFarsiDay, grey or not as GrayForeColor says, updates
    ''' _FarsiDate, _ThisDate and SelectedDay, and returns the cell marked DarkViolet and checked. A
    ''' cell with that number and shade must exist in the grid.
    ''' </summary>
    Public Function SelectDay(ByVal TFarsiDay As Integer, Optional ByVal GrayForeColor As Boolean = False) As DevComponents.DotNetBar.ButtonX
        Dim ThisYear, ThisMonth As String
        ' Assumes _FarsiDate is "yyyy/MM/dd": year at 0, month at 5.
        ThisYear = _FarsiDate.Substring(0, 4)
        ThisMonth = _FarsiDate.Substring(5, 2)
        Dim index As String = FindControlIndex(TFarsiDay, GrayForeColor)
        Dim btn As DevComponents.DotNetBar.ButtonX = Me.Controls(index)
        If btn.ForeColor = Color.DarkGray Then
            ' The cell's number is read from its name after "BtnDay". Leading grey cells fill at
            ' most cells 1 to 6, and trailing ones start at 30 or later because a month has at
            ' least 29 days. So a grey cell past 7 belongs to the next month: BtnDay36 pages
            ' forward and BtnDay2 pages back.
            Dim x As Integer = btn.Name.Substring(6)
            If x > 7 Then
                btnNextMonth_Click(New System.Object, New System.EventArgs)
                ' Paging redraws the grid and resets _FarsiDate, but ThisYear and ThisMonth were
                ' read earlier, so they are stepped here by hand. Month 12 of 1403 becomes month 1
                ' of 1404.
                If ThisMonth = 12 Then
                    ThisYear = ThisYear + 1
                    ThisMonth = 1
                Else
                    ThisMonth = ThisMonth + 1
                End If
            Else
                btnPriorMonth_Click(New System.Object, New System.EventArgs)
                If ThisMonth = 1 Then
                    ThisYear = ThisYear - 1
                    ThisMonth = 12
                Else
                    ThisMonth = ThisMonth - 1
                End If
            End If
            ' After the redraw the day lies inside the shown month, so it is searched among
            ' non-grey cells.
            index = FindControlIndex(TFarsiDay)
            btn = Me.Controls(index)
        End If

        ' The day comes from the cell's text, padded, so month 7 and a cell reading "5" give
        ' "1403/07/05".
        _FarsiDate = ThisYear & "/" & Format(Val(ThisMonth), "00") & "/" & Format(Val(btn.Text), "00")
        _ThisDate = S2M(_FarsiDate)
        ' The old selection is reset before SelectedDay is overwritten, because ClearSelection
        ' finds it by that number.
        If SelectedDay <> 0 Then ClearSelection()
        SelectedDay = TFarsiDay

        ' Compares the first ten characters of each date's text form, and records the cell as
        ' BtnToday when they agree.
        If ThisDate.ToString.Substring(0, 10) = Date.Now.ToString.Substring(0, 10) Then BtnToday = Me.Controls(index)

        ' The first seven characters are "yyyy/MM", so this runs only while today's month is
        ' shown. It puts today's cell back to black when another day is chosen.
        If _FarsiDate.Substring(0, 7) = M2S(Date.Now).Substring(0, 7) Then
            If Not (BtnToday Is Nothing) Then
                If index = BtnToday.Name Then
                    BtnToday.ForeColor = Color.White
                Else
                    BtnToday.ForeColor = Color.Black
                End If
            End If
        End If

        btn.ForeColor = Color.DarkViolet
        btn.Checked = True
        Return btn

    End Function
    ''' <summary>
    ''' Scans cells 1 to 42 in order and gives the name of the first whose text equals TStr and
    ''' whose shade matches GrayForeColor, or "" if none does. Red Friday cells count as not grey.
    ''' The shade test separates a number that appears twice, such as "3" inside the month and again
    ''' among the trailing cells.
    ''' </summary>
    Private Function FindControlIndex(ByVal TStr As String, Optional ByVal GrayForeColor As Boolean = False) As String
        Dim Ctr As Integer
        Dim tmp As String = ""
        For Ctr = 1 To 42
            Select Case GrayForeColor
                Case False
                    If Me.Controls("BtnDay" & Ctr).Text = TStr And Me.Controls("BtnDay" & Ctr).ForeColor <> Color.DarkGray Then
                        tmp = Me.Controls("BtnDay" & Ctr).Name
                        Exit For
                    End If
                Case True
                    If Me.Controls("BtnDay" & Ctr).Text = TStr And Me.Controls("BtnDay" & Ctr).ForeColor = Color.DarkGray Then
                        tmp = Me.Controls("BtnDay" & Ctr).Name
                        Exit For
                    End If
            End Select
        Next
        Return tmp
    End Function
    ''' <summary>
    ''' Redraws the grid for ThisDate's month. In-month cells get day numbers and their Gregorian
    ''' and lunar labels, and the Friday column turns red. Trailing and leading cells then get the
    ''' neighbouring months' numbers in grey. The method also stores the shown year and month in
    ''' Year1 and Month1, and today's Persian parts in Farsi_Year, Farsi_Month and Farsi_Day.
    ''' </summary>
    Private Sub FillThisMonth()
        Dim ThisYear, ThisMonth, ThisDay As String
        Dim Peg As New System.Globalization.PersianCalendar
        ThisYear = Peg.GetYear(ThisDate).ToString
        Farsi_Year = Peg.GetYear(System.DateTime.Now).ToString
        Year1 = ThisYear
        ThisMonth = Peg.GetMonth(ThisDate).ToString
        Farsi_Month = Peg.GetMonth(System.DateTime.Now).ToString
        Month1 = ThisMonth
        ThisDay = Peg.GetDayOfMonth(ThisDate).ToString
        Farsi_Day = Peg.GetDayOfMonth(System.DateTime.Now).ToString

        Dim tmp As String = ThisYear & "/" & Format(Val(ThisMonth), "00") & "/" & Format(Val(ThisDay), "00")
        lblTitle.Text = MonthName(CType(ThisMonth, Integer)) & " " & ThisYear
        LblDate.Text = ThisYear & "/" & ThisMonth & "/" & ThisDay
        ' This is the first day of the shown month, and the time parts do not change its weekday.
        Dim NewPegDate As DateTime = Peg.ToDateTime(tmp.Substring(0, 4), tmp.Substring(5, 2), 1, 1, 1, 1, 1)
        Dim WeekDayIndex, ThisDaysInMonth, CurrentIndex, Fcounter As Integer
        ' Weeks start on Saturday, which maps to column 1, and Friday maps to 7. A month whose
        ' first day is a Monday therefore starts at cell 3.
        If Peg.GetDayOfWeek(NewPegDate) = DayOfWeek.Saturday Then WeekDayIndex = 1
        If Peg.GetDayOfWeek(NewPegDate) = DayOfWeek.Sunday Then WeekDayIndex = 2
        If Peg.GetDayOfWeek(NewPegDate) = DayOfWeek.Monday Then WeekDayIndex = 3
        If Peg.GetDayOfWeek(NewPegDate) = DayOfWeek.Tuesday Then WeekDayIndex = 4
        If Peg.GetDayOfWeek(NewPegDate) = DayOfWeek.Wednesday Then WeekDayIndex = 5
        If Peg.GetDayOfWeek(NewPegDate) = DayOfWeek.Thursday Then WeekDayIndex = 6
        If Peg.GetDayOfWeek(NewPegDate) = DayOfWeek.Friday Then WeekDayIndex = 7

        ThisDaysInMonth = Peg.GetDaysInMonth(ThisYear, ThisMonth)
        Me.ResumeLayout(True)
        ' For a WeekDayIndex of 3 and 31 days, cells 3 to 33 show 1 to 31.
        For CurrentIndex = WeekDayIndex To WeekDayIndex + ThisDaysInMonth - 1
            Me.Controls("BtnDay" & CurrentIndex).Text = (CurrentIndex - WeekDayIndex + 1).ToString
            Me.Controls("BtnDay" & CurrentIndex).ForeColor = Color.Black

        Next

        For Fcounter = WeekDayIndex To WeekDayIndex + ThisDaysInMonth - 1
            ' Shows the Gregorian day of each in-month cell, placed 20 pixels right of its button,
            ' which Location_Control made 20 wide.
            Me.Controls("lblMiLDay" & Fcounter).Text = S2M(ThisYear & "/" & Format(Val(ThisMonth), "00") & "/" & Format(Val(Me.Controls("BtnDay" & Fcounter).Text), "00")).Day
            Me.Controls("lblMiLDay" & Fcounter).Location = New System.Drawing.Point(Me.Controls("BtnDay" & Fcounter).Location.X + 20, Me.Controls("BtnDay" & Fcounter).Location.Y)
        Next

        Dim Gcounter As Integer
        For Gcounter = WeekDayIndex To WeekDayIndex + ThisDaysInMonth - 1
            ' S2G restores GHamari_Event, so refilling the grid leaves the last clicked day's
            ' lunar event in place.
            Me.Controls("lblGHDay" & Gcounter).Text = S2G(ThisYear & "/" & Format(Val(ThisMonth), "00") & "/" & Format(Val(Me.Controls("BtnDay" & Gcounter).Text), "00"))
            Me.Controls("lblGHDay" & Gcounter).Location = New System.Drawing.Point(Me.Controls("BtnDay" & Gcounter).Location.X + 20, Me.Controls("BtnDay" & Gcounter).Location.Y + 9)

        Next

        ' Runs after the in-month loop and before the trailing loop. In-month Fridays stay red,
        ' trailing cells in column 7 turn grey, and leading cells never reach column 7.
        Dim RedCounter As Integer
        For RedCounter = 7 To 42 Step 7
            Me.Controls("BtnDay" & RedCounter).ForeColor = Color.Red
        Next
        ThisDaysInMonth = 1
        ' The loop above leaves CurrentIndex one past the month's last button. Nothing between may
        ' change it. For WeekDayIndex 3 and 31 days this starts at 34, and buttons 34 to 42 show 1
        ' to 9.
        For CurrentIndex = CurrentIndex To 42
            Me.Controls("BtnDay" & CurrentIndex).Text = ThisDaysInMonth
            Me.Controls("BtnDay" & CurrentIndex).ForeColor = Color.DarkGray
            DirectCast(Me.Controls("BtnDay" & CurrentIndex), ButtonX).ColorTable = eButtonColor.Orange
            ThisDaysInMonth = ThisDaysInMonth + 1
        Next
        ' This is the previous month's length, with month 1 wrapping to month 12 of the year
        ' before. The leading cells count down from it, so with a WeekDayIndex of 3 and 30 days,
        ' cells 2 and 1 show 30 and 29. With a WeekDayIndex of 1 the loop does not run.
        ThisDaysInMonth = Peg.GetDaysInMonth(IIf(ThisMonth = 1, ThisYear - 1, ThisYear), IIf(ThisMonth = 1, 12, ThisMonth - 1))
        For CurrentIndex = WeekDayIndex - 1 To 1 Step -1
            Me.Controls("BtnDay" & CurrentIndex).Text = ThisDaysInMonth
            Me.Controls("BtnDay" & CurrentIndex).ForeColor = Color.DarkGray
            DirectCast(Me.Controls("BtnDay" & CurrentIndex), ButtonX).ColorTable = eButtonColor.Magenta
            ThisDaysInMonth = ThisDaysInMonth - 1
        Next
        ' Once Today has set BtnToday, the cell bearing SelectedDay in the new grid is set back to
        ' black, which also removes the red from an in-month Friday.
        If Not (BtnToday Is Nothing) Then ClearSelection()
        Me.ResumeLayout(False)
    End Sub
    Private Function MonthName(ByVal MonthIndex As Integer) As String
        ' Index 0 is unused, and months 1 to 12 map to their names in order. Any other index is
        ' out of range.
        Dim MName(12) As String
        MName(1) = "فروردين"
        MName(2) = "ارديبهشت"
        MName(3) = "خرداد"
        MName(4) = "تير"
        MName(5) = "مرداد"
        MName(6) = "شهريور"
        MName(7) = "مهر"
        MName(8) = "آبان"
        MName(9) = "آذر"
        MName(10) = "دي"
        MName(11) = "بهمن"
        MName(12) = "اسفند"
        Return MName(MonthIndex)
    End Function
    Private Sub LocateControls()
        Dim btnx As DevComponents.DotNetBar.ButtonX = Nothing
        Dim Rctr, Cctr, HCtr, VCtr As Integer
        Dim CtrName As String
        ' The cell number is (row-1)*7+column. X falls by 37 per column, so column 1 is rightmost
        ' and the week reads right to left. Row 2, column 3 is BtnDay10 at X 162, Y 51.
        For Rctr = 1 To 6
            For Cctr = 1 To 7
                CtrName = "BtnDay" & (Rctr - 1) * 7 + Cctr
                If CtrName = "BtnDay1" Then btnx = Me.BtnDay1
                If CtrName = "BtnDay2" Then btnx = Me.BtnDay2
                If CtrName = "BtnDay3" Then btnx = Me.BtnDay3
                If CtrName = "BtnDay4" Then btnx = Me.BtnDay4
                If CtrName = "BtnDay5" Then btnx = Me.BtnDay5
                If CtrName = "BtnDay6" Then btnx = Me.BtnDay6
                If CtrName = "BtnDay7" Then btnx = Me.BtnDay7
                If CtrName = "BtnDay8" Then btnx = Me.BtnDay8
                If CtrName = "BtnDay9" Then btnx = Me.BtnDay9
                If CtrName = "BtnDay10" Then btnx = Me.BtnDay10
                If CtrName = "BtnDay11" Then btnx = Me.BtnDay11
                If CtrName = "BtnDay12" Then btnx = Me.BtnDay12
                If CtrName = "BtnDay13" Then btnx = Me.BtnDay13
                If CtrName = "BtnDay14" Then btnx = Me.BtnDay14
                If CtrName = "BtnDay15" Then btnx = Me.BtnDay15
                If CtrName = "BtnDay16" Then btnx = Me.BtnDay16
                If CtrName = "BtnDay17" Then btnx = Me.BtnDay17
                If CtrName = "BtnDay18" Then btnx = Me.BtnDay18
                If CtrName = "BtnDay19" Then btnx = Me.BtnDay19
                If CtrName = "BtnDay20" Then btnx = Me.BtnDay20
                If CtrName = "BtnDay21" Then btnx = Me.BtnDay21
                If CtrName = "BtnDay22" Then btnx = Me.BtnDay22
                If CtrName = "BtnDay23" Then btnx = Me.BtnDay23
                If CtrName = "BtnDay24" Then btnx = Me.BtnDay24
                If CtrName = "BtnDay25" Then btnx = Me.BtnDay25
                If CtrName = "BtnDay26" Then btnx = Me.BtnDay26
                If CtrName = "BtnDay27" Then btnx = Me.BtnDay27
                If CtrName = "BtnDay28" Then btnx = Me.BtnDay28
                If CtrName = "BtnDay29" Then btnx = Me.BtnDay29
                If CtrName = "BtnDay30" Then btnx = Me.BtnDay30
                If CtrName = "BtnDay31" Then btnx = Me.BtnDay31
                If CtrName = "BtnDay32" Then btnx = Me.BtnDay32
                If CtrName = "BtnDay33" Then btnx = Me.BtnDay33
                If CtrName = "BtnDay34" Then btnx = Me.BtnDay34
                If CtrName = "BtnDay35" Then btnx = Me.BtnDay35
                If CtrName = "BtnDay36" Then btnx = Me.BtnDay36
                If CtrName = "BtnDay37" Then btnx = Me.BtnDay37
                If CtrName = "BtnDay38" Then btnx = Me.BtnDay38
                If CtrName = "BtnDay39" Then btnx = Me.BtnDay39
                If CtrName = "BtnDay40" Then btnx = Me.BtnDay40
                If CtrName = "BtnDay41" Then btnx = Me.BtnDay41
                If CtrName = "BtnDay42" Then btnx = Me.BtnDay42

                HCtr = 306 - (Cctr - 1) * 37
                VCtr = 49 + (Rctr - 1) * 22
                ' The name is set because every other method finds cells through
                ' Me.Controls("BtnDay" & n).
                btnx.Name = CtrName

                btnx.Location = New System.Drawing.Point(HCtr - 70, VCtr - 20)
                btnx.Size = New System.Drawing.Size(37, 22)
                ' This is placeholder text, which FillThisMonth overwrites.
                btnx.Text = "R" & Rctr & "C" & Cctr
                btnx.Font = lblTitle.Font
                btnx.TextAlignment = eButtonTextAlignment.Center
            Next
        Next
    End Sub
    Private Sub Location_Control()
        Dim index As Integer
        For index = 1 To 42
            ' Runs after LocateControls has set a width of 37, and the 17 pixels freed in each
            ' column hold the day labels placed at X+20.
            Me.Controls("BtnDay" & index).Width = 20
        Next index
    End Sub

End Class
