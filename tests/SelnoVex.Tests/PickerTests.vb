''' <summary>
''' The today link, and the year and month pickers that the title opens.
''' </summary>
Public Class PickerTests

    ' From another month, the today link brings back today's month with today selected.
    <Fact>
    Public Sub TodayLinkBringsBackTodaysMonth()
        Using Host As New HostForm
            Dim Title As String = Host.Part("lblTitle").Text
            CType(Host.Part("ButtonX1"), ButtonX).PerformClick()
            Assert.NotEqual(Title, Host.Part("lblTitle").Text)
            Dim Link As LinkLabel = Host.Part("lblTodayTitle")
            Host.Raise("lblTodayTitle", "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Link.Links(0)))
            Assert.Equal(Title, Host.Part("lblTitle").Text)
            Assert.Equal(New PersianCalendar().GetDayOfMonth(Date.Now).ToString, Host.Selected().Text)
        End Using
    End Sub

    ' The title opens the years over the calendar, a year opens the months in their place,
    ' and a month shows that month of that year.
    <Fact>
    Public Sub TitleLeadsThroughAYearAndAMonthToThatMonth()
        Using Host As New HostForm
            Dim Years As Control = Host.Part("RibbonYear"), Months As Control = Host.Part("RibbonMonth")
            Host.Raise("lblTitle", "OnClick", EventArgs.Empty)
            Assert.True(Years.Visible)
            Assert.Equal(Point.Empty, Years.Location)
            Assert.Equal(0, Host.Calendar.Controls.GetChildIndex(Years))
            Dim Year As String = Years.Controls("BtnYear3").Text
            CType(Years.Controls("BtnYear3"), ButtonX).PerformClick()
            Assert.False(Years.Visible)
            Assert.True(Months.Visible)
            Assert.Equal(Point.Empty, Months.Location)
            CType(Months.Controls("BtnMonth12"), ButtonX).PerformClick()
            Assert.False(Months.Visible)
            Assert.Equal("اسفند " & Year, Host.Part("lblTitle").Text)
            ' Day 1 stands in its weekday's column, Saturday first, with its labels beside it.
            Dim First As Integer = (New PersianCalendar().ToDateTime(CInt(Year), 12, 1, 0, 0, 0, 0).DayOfWeek + 1) Mod 7 + 1
            Assert.Equal("1", Host.Cell(First).Text)
            Assert.Equal(Host.Cell(First).Top, Host.Part("lblMiLDay" & First).Top)
        End Using
    End Sub

    ' At load the year buttons hold the nine years after this one; BtnNext and BtnBack page them
    ' by nine, their tooltips following.
    <Fact>
    Public Sub YearButtonsPageByNineBothWays()
        Using Host As New HostForm
            Dim Years As Control = Host.Part("RibbonYear")
            Dim First As Integer = New PersianCalendar().GetYear(Date.Now) + 1
            Host.Raise("lblTitle", "OnClick", EventArgs.Empty)
            Assert.Equal(First.ToString, Years.Controls("BtnYear1").Text)
            CType(Years.Controls("BtnNext"), ButtonX).PerformClick()
            Assert.Equal((First + 9).ToString, Years.Controls("BtnYear1").Text)
            Assert.Equal((First + 17).ToString, Years.Controls("BtnYear9").Text)
            Dim Tips As ToolTip = Host.Calendar.GetType().GetProperty("ToolTip1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Host.Calendar)
            Assert.Equal((First + 17).ToString, Tips.GetToolTip(Years.Controls("BtnYear9")))
            CType(Years.Controls("BtnBack"), ButtonX).PerformClick()
            CType(Years.Controls("BtnBack"), ButtonX).PerformClick()
            Assert.Equal((First - 9).ToString, Years.Controls("BtnYear1").Text)
            Assert.Equal((First - 1).ToString, Years.Controls("BtnYear9").Text)
        End Using
    End Sub

End Class
