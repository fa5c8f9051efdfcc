Imports System.Globalization
Imports Xunit
Imports CYREZO.Module1

''' <summary>One test a job, through the forms and Module1 as the program joins them.</summary>
Public Class JobTests
    Private Shared ReadOnly Hebrew As New HebrewCalendar()

    ' The program's day number: the Julian date at the midnight that starts the day, less its half.
    Private Shared Function JulianDay(ByVal day As Date) As Integer
        Return CInt((day - New Date(2000, 1, 1)).TotalDays) + 2451544
    End Function

    <Fact>
    Public Sub StartFillsTheMainFormForToday()
        Dim main = StartProgram()
        Dim today As Date = Date.Today
        Dim year As Integer = Hebrew.GetYear(today)
        Assert.Equal(MonthName(today.Month) & " " & today.Day.ToString().PadLeft(2) & ", " & today.Year & " A.D.", main.lbltoday.Text)
        Assert.Equal(" " & (JulianDay(today) + 0.5).ToString(CultureInfo.InvariantCulture), main.lblstardate.Text)
        Assert.Equal(" " & today.DayOfYear & " of  " & (If(Date.IsLeapYear(today.Year), 366, 365)), main.lbljulian.Text)
        Assert.Equal(" " & Hebrew.GetDayOfYear(today) & " of  " & Hebrew.GetDaysInYear(year, 0), main.lblj.Text)
        Assert.EndsWith(" " & Hebrew.GetDayOfMonth(today).ToString("00") & ", " & year & " C.E.", main.lbljewish.Text)
        Assert.Equal(((year - 1) Mod 19 + 1).ToString(), main.lblgy.Text)
        Assert.Equal((JulianDay(today) - 2432685).ToString("+0000000"), main.lblreference.Text)
        Assert.Equal("-6", main.lbltimezone.Text)
    End Sub
End Class
