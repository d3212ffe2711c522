''' <summary>
''' A click on a day cell: the events and dates the host gets, the grey days of the months
''' around, and the shift of the lunar date.
''' </summary>
Public Class DayClickTests

    ' BeforeClicked comes before the day is selected, AfterClicked after, with the day's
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

    ' A shift of one day shows in the click's lunar date and in the grid. AddDay1 moves it
    ' forward and a positive ReduceDay1 back: 9 and 10 Farvardin 1404 are 28 and 29 Ramadan
    ' unshifted.
    <Theory>
    <InlineData(True, 15, "9/29")>
    <InlineData(False, 16, "9/28")>
    Public Sub LunarShiftMovesTheClickAndTheGrid(ByVal Add As Boolean, ByVal Index As Integer, ByVal Lunar As String)
        Using Host As New HostForm
            Host.Calendar.Change_Ghamari = True
            Host.Calendar.EnableAdd = Add
            Host.Calendar.AddDay1 = 1
            Host.Calendar.EnableReduce = Not Add
            Host.Calendar.ReduceDay1 = 1
            Host.ShowMonth(1404, 1)
            Host.Cell(Index).PerformClick()
            Assert.Equal(Lunar, Host.Calendar.GHamari_Event)
            Assert.Equal(Lunar.Substring(2), Host.Part("lblGHDay" & Index).Text)
        End Using
    End Sub

End Class
