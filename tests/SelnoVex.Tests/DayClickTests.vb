''' <summary>
''' A click on a day cell: the events and dates the host gets, the grey days of the months
''' around, and the shift of the lunar date.
''' </summary>
Public Class DayClickTests

    ' Job 3: BeforeClicked comes before the day is selected, AfterClicked after, with the day's
    ' three dates. 10 Farvardin 1404 is 30 March 2025 and, by the control's reckoning, 29 Ramadan.
    <Fact>
    Public Sub ClickOnADayTellsTheHostItsThreeDates()
        Using Host As New HostForm
            Host.ShowMonth(1404, 1)
            Dim Seen As New List(Of String)
            AddHandler Host.Calendar.BeforeClicked, Sub(sender, e) Seen.Add("before " & Host.Cell(16).Checked)
            AddHandler Host.Calendar.AfterClicked, Sub(sender, e) Seen.Add("after " & Host.Calendar.SHamsi_Event & " " & Host.Calendar.Miladi_Event & " " & Host.Calendar.GHamari_Event)
            Host.Cell(16).PerformClick()
            Assert.Equal({"before False", "after 1/10 3/30 9/29"}, Seen)
            Assert.True(Host.Cell(16).Checked)
            Assert.Equal(Color.DarkViolet, Host.Cell(16).ForeColor)
            Assert.Equal(10, Host.Calendar.SelectedDay)
        End Using
    End Sub

    ' A grey day opens its own month, across the year's end both ways, with that month's labels
    ' placed and the day selected.
    <Fact>
    Public Sub GreyDayOpensItsOwnMonthAndSelectsIt()
        Using Host As New HostForm
            Host.ShowMonth(1404, 12)
            Host.Cell(36).PerformClick()
            Assert.Equal("فروردين 1405", Host.Part("lblTitle").Text)
            Assert.Equal("1/1 3/21", Host.Calendar.SHamsi_Event & " " & Host.Calendar.Miladi_Event)
            Assert.True(Host.Cell(1).Checked)
            For Each Index As Integer In {1, 10, 31}
                Assert.Equal(Host.Cell(Index).Top, Host.Part("lblMiLDay" & Index).Top)
                Assert.Equal(Host.Cell(Index).Top + 9, Host.Part("lblGHDay" & Index).Top)
            Next
            Host.ShowMonth(1404, 1)
            Host.Cell(6).PerformClick()
            Assert.Equal("اسفند 1403", Host.Part("lblTitle").Text)
            Assert.Equal("12/30 3/20", Host.Calendar.SHamsi_Event & " " & Host.Calendar.Miladi_Event)
            Assert.Equal("30", Host.Cell(34).Text)
            Assert.True(Host.Cell(34).Checked)
            Assert.Equal(Host.Cell(34).Top, Host.Part("lblMiLDay34").Top)
        End Using
    End Sub

    ' Job 6: a shift of one day forward shows in the click's lunar date and in the grid. 9
    ' Farvardin 1404 is 28 Ramadan unshifted.
    <Fact>
    Public Sub LunarShiftMovesTheClickAndTheGrid()
        Using Host As New HostForm
            Host.Calendar.Change_Ghamari = True
            Host.Calendar.EnableAdd = True
            Host.Calendar.AddDay1 = 1
            Host.ShowMonth(1404, 1)
            Host.Cell(15).PerformClick()
            Assert.Equal("9/29", Host.Calendar.GHamari_Event)
            Assert.Equal("29", Host.Part("lblGHDay15").Text)
        End Using
    End Sub

    ' A positive ReduceDay1 takes days off: 10 Farvardin 1404, 29 Ramadan, shows as 28.
    <Fact>
    Public Sub LunarShiftReducesByAPositiveReduceDay()
        Using Host As New HostForm
            Host.Calendar.Change_Ghamari = True
            Host.Calendar.EnableReduce = True
            Host.Calendar.ReduceDay1 = 1
            Host.ShowMonth(1404, 1)
            Host.Cell(16).PerformClick()
            Assert.Equal("9/28", Host.Calendar.GHamari_Event)
            Assert.Equal("28", Host.Part("lblGHDay16").Text)
        End Using
    End Sub

End Class
