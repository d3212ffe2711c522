''' <summary>
''' The calendar as a host form loads it: today's month, the arrows, and the month grid.
''' </summary>
Public Class CalendarTests

    ' The control opens on today's month, with today selected and its Gregorian and lunar
    ' days beside it.
    <Fact>
    Public Sub OpensOnTodaysMonthWithTodaySelected()
        Using Host As New HostForm
            Dim Peg As New PersianCalendar
            Dim Clock As Date = Date.Now
            Dim Year As Integer = Peg.GetYear(Clock), Month As Integer = Peg.GetMonth(Clock), Day As Integer = Peg.GetDayOfMonth(Clock)
            Assert.EndsWith(" " & Year, Host.Part("lblTitle").Text)
            Assert.Equal("امروز : " & Year & "/" & Month.ToString("00") & "/" & Day.ToString("00"), Host.Part("lblTodayTitle").Text)
            Dim Today As ButtonX = Host.Selected()
            Assert.Equal(Day.ToString, Today.Text)
            Assert.Equal(Color.DarkViolet, Today.ForeColor)
            Assert.Equal(Day, Host.Calendar.SelectedDay)
            Dim Index As String = Today.Name.Substring(6)
            Dim Gregorian As Control = Host.Part("lblMiLDay" & Index), Lunar As Control = Host.Part("lblGHDay" & Index)
            Assert.Equal(Clock.Day.ToString, Gregorian.Text)
            Host.Calendar.persian_islamic(Year, Month, Day)
            Assert.Equal(Day.ToString, Lunar.Text)
            Assert.Equal(New Point(Today.Left + 20, Today.Top), Gregorian.Location)
            Assert.Equal(New Point(Today.Left + 20, Today.Top + 9), Lunar.Location)
        End Using
    End Sub

    ' The arrows, and the plain buttons that share their handlers, step across the year's
    ' end both ways.
    <Fact>
    Public Sub ArrowsStepAcrossTheYearsEnd()
        Using Host As New HostForm
            Host.ShowMonth(1404, 12)
            Assert.Equal("اسفند 1404", Host.Part("lblTitle").Text)
            CType(Host.Part("ButtonX1"), ButtonX).PerformClick()
            Assert.Equal("فروردين 1405", Host.Part("lblTitle").Text)
            CType(Host.Part("ButtonX2"), ButtonX).PerformClick()
            Assert.Equal("اسفند 1404", Host.Part("lblTitle").Text)
            CType(Host.Part("btnNextMonth"), Button).PerformClick()
            Assert.Equal("فروردين 1405", Host.Part("lblTitle").Text)
            CType(Host.Part("btnPriorMonth"), Button).PerformClick()
            Assert.Equal("اسفند 1404", Host.Part("lblTitle").Text)
        End Using
    End Sub

    ' Farvardin 1404 opens on a Friday, so day 1 stands in the seventh column; the six cells
    ' before it hold the end of Esfand 1403, a leap year's 30 days, and the five after day 31
    ' hold the start of Ordibehesht.
    <Fact>
    Public Sub MonthGridPlacesTheDaysAndGreysTheMonthsAround()
        Using Host As New HostForm
            Host.ShowMonth(1404, 1)
            Assert.Equal("فروردين 1404", Host.Part("lblTitle").Text)
            For Index As Integer = 1 To 6
                Assert.Equal((24 + Index).ToString, Host.Cell(Index).Text)
                Assert.Equal(Color.DarkGray, Host.Cell(Index).ForeColor)
                Assert.Equal(eButtonColor.Magenta, Host.Cell(Index).ColorTable)
            Next
            For Index As Integer = 7 To 37
                Assert.Equal((Index - 6).ToString, Host.Cell(Index).Text)
                Assert.Equal(If(Index Mod 7 = 0, Color.Red, Color.Black), Host.Cell(Index).ForeColor)
                Assert.Equal(Host.Cell(Index).Top, Host.Part("lblMiLDay" & Index).Top)
            Next
            For Index As Integer = 38 To 42
                Assert.Equal((Index - 37).ToString, Host.Cell(Index).Text)
                Assert.Equal(Color.DarkGray, Host.Cell(Index).ForeColor)
                Assert.Equal(eButtonColor.Orange, Host.Cell(Index).ColorTable)
            Next
            ' 1 Farvardin 1404 is 21 March 2025 and, by the control's lunar reckoning, 20 Ramadan.
            Assert.Equal("21", Host.Part("lblMiLDay7").Text)
            Assert.Equal("20", Host.Part("lblGHDay7").Text)
            ' The labels of the grey days stay below the grid.
            Assert.True(Host.Part("lblMiLDay1").Top > 161)
            Assert.True(Host.Part("lblGHDay42").Top > 161)
        End Using
    End Sub

End Class
