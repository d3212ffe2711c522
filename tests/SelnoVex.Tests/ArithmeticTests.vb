''' <summary>
''' The calendar arithmetic that the control offers its callers and builds its lunar days on.
''' </summary>
Public Class ArithmeticTests

    Private ReadOnly Calendar As New SelnoVex.SelnoVex

    ' A Persian date through its Julian day number to the lunar hijri date.
    <Fact>
    Public Sub PersianDateGivesItsJulianDayAndLunarDate()
        Assert.Equal(2460390L, Calendar.persian_jdn(1403, 1, 1))
        Dim Year As Integer = 1403, Month As Integer = 1, Day As Integer = 1
        Calendar.persian_islamic(Year, Month, Day)
        Assert.Equal({1445, 9, 9}, {Year, Month, Day})
    End Sub

    ' Lunation 1048 opens Muharram 1405; the day before belongs to the last month of 1404, the
    ' branch where a negative lunation count borrows a year.
    <Fact>
    Public Sub LunarMonthsAreCountedFromMuharram1405BothWays()
        Dim Year As Integer = 1363, Month As Integer = 7, Day As Integer = 5
        Calendar.persian_islamic(Year, Month, Day)
        Assert.Equal({1405, 1, 1}, {Year, Month, Day})
        Year = 1363 : Month = 7 : Day = 4
        Calendar.persian_islamic(Year, Month, Day)
        Assert.Equal({1404, 12, 30}, {Year, Month, Day})
    End Sub

    ' Up to 2299160 the Julian calendar holds; from the next day on, the Gregorian.
    <Fact>
    Public Sub CivilDatesSwitchToTheJulianCalendarBefore15October1582()
        Dim Year, Month, Day As Integer
        Calendar.jdn_civil(2460390, Year, Month, Day)
        Assert.Equal({2024, 3, 20}, {Year, Month, Day})
        Calendar.jdn_civil(2299161, Year, Month, Day)
        Assert.Equal({1582, 10, 15}, {Year, Month, Day})
        Calendar.jdn_civil(2299160, Year, Month, Day)
        Assert.Equal({1582, 10, 4}, {Year, Month, Day})
    End Sub

    ' The new moon of lunation 1048 falls on 25 September 1984. Its crescent is seen the next
    ' day when the moon is new before noon, or after about three hours past noon; lunation 1052,
    ' new at about 2:30 pm, is seen the same day.
    <Fact>
    Public Sub NewMoonAndTheDayItsCrescentIsSeen()
        Dim Year, Month, Day As Integer
        Dim NewMoon As Double = Calendar.tmoonphase(1048, 0)
        Calendar.jdn_civil(CLng(Int(NewMoon + 0.5)), Year, Month, Day)
        Assert.Equal({1984, 9, 25}, {Year, Month, Day})
        Assert.Equal(NewMoon + 1, Calendar.visibility(1048))
        Assert.Equal(Calendar.tmoonphase(1047, 0) + 1, Calendar.visibility(1047))
        Assert.Equal(Calendar.tmoonphase(1052, 0), Calendar.visibility(1052))
        Assert.InRange(Calendar.tmoonphase(0, 0), 2415020.5, 2415021.5)
    End Sub

End Class
