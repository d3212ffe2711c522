' Converts dates between calendars through Julian day numbers. A Persian date becomes a day number
' in persian_jdn, and jdn_islamic turns that day number into a lunar year, month and day.
' jdn_islamic first calls jdn_civil, which uses the Gregorian rules after day 2299160 and
' jdn_julian otherwise. From that civil date it estimates a lunation count. It then steps back
' through true new moons from tmoonphase, each shifted by visibility, to find the month start.
Option Explicit On
Option Infer Off
Partial Public Class SelnoVex
#Region " Calendar core extensions "
 
    'PERSIAN ENGINE
    Public Sub persian_islamic(ByRef iYear As Integer, ByRef iMonth As Integer, ByRef iDay As Integer)
        ' The arguments are read to build the day number before jdn_islamic overwrites them with
        ' the lunar date.
        jdn_islamic(persian_jdn(iYear, iMonth, iDay), iYear, iMonth, iDay)
    End Sub

    Public Function persian_jdn(ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer) As Long
        Dim epbase, epyear, mdays As Long
        ' Negative years are shifted one further, so year -1 maps to -474 directly before year 1
        ' at -473.
        If iYear >= 0 Then
            epbase = iYear - 474
        Else
            epbase = iYear - 473
        End If
        ' Mod binds tighter than +, so this is the year's place within a 2820-year cycle; for
        ' 1400, epbase 926 gives epyear 1400.
        epyear = 474 + epbase Mod 2820
        ' The first six months have 31 days and the rest 30; month 8 starts after 7*30+6 = 216
        ' days.
        If iMonth <= 7 Then
            mdays = (iMonth - 1) * 31
        Else
            mdays = (iMonth - 1) * 30 + 6
        End If
        ' The Fix term counts leap days inside the cycle, and each whole 2820-year cycle adds
        ' 1029983 days.
        Return iDay + mdays + Fix(((epyear * 682) - 110) / 2816) + (epyear - 1) * 365 + Fix(epbase / 2820) * 1029983 + 1948320
    End Function
 
    Public Sub jdn_islamic(ByVal jd As Long, ByRef iYear As Integer, ByRef iMonth As Integer, ByRef iDay As Integer)
        Dim N, imp, trynm As Long
        Dim visibilityValue As Double
        Call jdn_civil(jd, iYear, iMonth, iDay)
        ' Multiplies years since 1900 by 12.3685 lunations a year; the 0.6 pushes the estimate up
        ' so the loop only has to step down.
        imp = Int(0.6 + ((iYear + CInt(iMonth - 0.5) / 12 + iDay / 365 - 1900) * 12.3685))
        ' Runs until a month start is not after the day; the decrement runs once more, so trynm
        ' restores the accepted lunation.
        Do
            visibilityValue = visibility(imp)
            imp = imp - 1
        Loop While visibilityValue > jd - 0.5
        trynm = imp + 1
        ' Lunation 1048 is year 1405, month 1; trynm 1060 gives N 12, so year 1406, month 1.
        N = trynm - 1048
        iYear = 1405 + Fix(N / 12)
        iMonth = (N Mod 12) + 1
        ' VB's Mod keeps the sign, so N = -1 gives month 0, wrapped to month 12 of 1404.
        If N <> 0 And iMonth <= 0 Then
            iMonth = iMonth + 12
            iYear = iYear - 1
        End If
        If iYear <= 0 Then
            iYear = iYear - 1
        End If
        ' Days since the accepted month start, rounded.
        iDay = Int(jd - visibilityValue + 0.5)
 
    End Sub
 
    Public Sub jdn_civil(ByVal jdn As Long, ByRef iYear As Integer, ByRef iMonth As Integer, ByRef iDay As Integer)
        If jdn > 2299160 Then ' After 1582-10-15
            Dim temp_i1, temp_i2, temp_i3 As Long
            temp_i1 = jdn + 68569
            temp_i2 = (4 * temp_i1) \ 146097
            temp_i1 = temp_i1 - (146097 * temp_i2 + 3) \ 4
            temp_i3 = 4000 * (temp_i1 + 1) \ 1461001
            temp_i1 = temp_i1 - 1461 * temp_i3 \ 4 + 31
            iMonth = (80 * temp_i1) \ 2447
            iDay = CInt(temp_i1 - (2447 * iMonth) \ 80)
            temp_i1 = iMonth \ 11
            iMonth = CInt((iMonth + 2) - (12 * temp_i1))
            iYear = CInt((100 * (temp_i2 - 49)) + temp_i3 + temp_i1)
        Else
            jdn_julian(jdn, iYear, iMonth, iDay)
        End If
    End Sub
 
    Public Function visibility(ByVal n As Long) As Double
        Dim tm As Double
        Dim newy As Long, DayPart As Single
        tm = tmoonphase(n, 0)
        newy = Int(tm)
        DayPart = CSng(tm - newy)
        ' Julian day fractions start at noon, so up to 0.5 means before midnight and the month
        ' starts a day later.
        If DayPart <= 0.5 Then Return (tm + 1)
        ' Hours after midnight plus 3; a fraction of 0.6 gives 5.4, within 6, so the month starts
        ' at tm itself.
        DayPart = CSng(((DayPart - 0.5) * 24) + 3)
        If DayPart > 6 Then Return (tm + 1)
        Return tm
    End Function
 
    Public Function tmoonphase(ByVal n As Long, ByVal phase As Integer) As Double
        ' The Julian date of the true new moon of lunation n, counted from the first new moon of
        ' 1900: the mean lunation, then the periodic terms of the Sun's anomaly M, the Moon's
        ' anomaly Mm and the Moon's argument of latitude F. Only the new moon, phase 0, is worked
        ' out here.
        Const RPD As Double = Math.PI / 180
        Dim T, T2, T3, M, Mm, F, jd As Double
        ' T counts time in units of 1236.85 lunations.
        T = n / 1236.85
        T2 = T * T
        T3 = T2 * T
        jd = 2415020.75933 + 29.53058868 * n + 0.0001178 * T2 - 0.000000155 * T3 _
            + 0.00033 * Math.Sin(RPD * (166.56 + 132.87 * T - 0.009173 * T2))
        M = RPD * (359.2242 + 29.10535608 * n - 0.0000333 * T2 - 0.00000347 * T3)
        Mm = RPD * (306.0253 + 385.81691806 * n + 0.0107306 * T2 + 0.00001236 * T3)
        F = RPD * (21.2964 + 390.67050646 * n - 0.0016528 * T2 - 0.00000239 * T3)
        jd = jd + (0.1734 - 0.000393 * T) * Math.Sin(M) + 0.0021 * Math.Sin(2 * M) _
            - 0.4068 * Math.Sin(Mm) + 0.0161 * Math.Sin(2 * Mm) - 0.0004 * Math.Sin(3 * Mm) _
            + 0.0104 * Math.Sin(2 * F) - 0.0051 * Math.Sin(M + Mm) - 0.0074 * Math.Sin(M - Mm) _
            + 0.0004 * Math.Sin(2 * F + M) - 0.0004 * Math.Sin(2 * F - M) _
            - 0.0006 * Math.Sin(2 * F + Mm) + 0.001 * Math.Sin(2 * F - Mm) + 0.0005 * Math.Sin(M + 2 * Mm)
        Return jd
    End Function
 
    Public Sub jdn_julian(ByVal jdn As Long, ByRef iYear As Integer, ByRef iMonth As Integer, ByRef iDay As Integer)
        Dim temp_i1, temp_i2, temp_i3, temp_i4 As Long
        temp_i1 = jdn + 1402
        ' Counts whole 1461-day four-year cycles, then the years within the current cycle.
        temp_i2 = (temp_i1 - 1) \ 1461
        temp_i3 = temp_i1 - 1461 * temp_i2
        temp_i4 = (temp_i3 - 1) \ 365 - temp_i3 \ 1461
        temp_i1 = temp_i3 - 365 * temp_i4 + 30
        iMonth = (80 * temp_i1) \ 2447
        iDay = CInt(temp_i1 - (2447 * iMonth) \ 80)
        temp_i1 = iMonth \ 11
        iMonth = CInt(iMonth + 2 - 12 * temp_i1)
        iYear = CInt(4 * temp_i2 + temp_i4 + temp_i1 - 4716)
    End Sub
 
#End Region
 
End Class
