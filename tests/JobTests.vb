Imports System.Globalization
Imports System.IO
Imports Xunit
Imports CYREZO.Module1

''' <summary>One test a job, through the forms and Module1 as the program joins them.</summary>
Public Class JobTests
    Private Shared ReadOnly Hebrew As New HebrewCalendar()

    ' The program's day number: the Julian date at the midnight that starts the day, less its half.
    Private Shared Function JulianDay(ByVal day As Date) As Integer
        ' Jan. 1, 2000 is day 2451544; Jan. 2 gives 1 + 2451544 = 2451545. Inputs are always
        ' midnights, so TotalDays is whole.
        Return CInt((day - New Date(2000, 1, 1)).TotalDays) + 2451544
    End Function

    Private Shared Function Gregorian(ByVal day As Date) As String
        ' The "+" is copied literally under the invariant culture: Sept. 23, 2025 gives
        ' 09/23/+2025.
        Return day.ToString("MM/dd/+yyyy", CultureInfo.InvariantCulture)
    End Function

    <Fact>
    Public Sub StartFillsTheMainFormForToday()
        Dim main = StartProgram(-6)
        Dim today As Date = Date.Today
        Dim year As Integer = Hebrew.GetYear(today)
        ' The day is padded to two places, so the 5th reads as " 5".
        Assert.Equal(MonthName(today.Month) & " " & today.Day.ToString().PadLeft(2) & ", " & today.Year & " A.D.", main.lbltoday.Text)
        ' Adding the half back gives the Julian date at today's starting midnight, as in the
        ' computed header's 2432657.5.
        Assert.Equal(" " & (JulianDay(today) + 0.5).ToString(CultureInfo.InvariantCulture), main.lblstardate.Text)
        Assert.Equal(" " & today.DayOfYear & " of  " & (If(Date.IsLeapYear(today.Year), 366, 365)), main.lbljulian.Text)
        Assert.Equal(" " & Hebrew.GetDayOfYear(today) & " of  " & Hebrew.GetDaysInYear(year, 0), main.lblj.Text)
        Assert.EndsWith(" " & Hebrew.GetDayOfMonth(today).ToString("00") & ", " & year & " C.E.", main.lbljewish.Text)
        ' The place in the 19-year cycle: 5786 gives 5785 mod 19 + 1 = 9 + 1 = 10.
        Assert.Equal(((year - 1) Mod 19 + 1).ToString(), main.lblgy.Text)
        ' Day 2432685, May 14, 1948, is reference 0; later days count up from it.
        Assert.Equal((JulianDay(today) - 2432685).ToString("+0000000"), main.lblreference.Text)
        Assert.Equal("-6", main.lbltimezone.Text)
    End Sub

    <Fact>
    Public Sub ClocksWrapAnHourBeforeMidnightToThePreviousDay()
        ' Local 00:xx with the zone at +3: Jerusalem is 11 P.M., Greenwich 9 P.M.
        If Date.UtcNow.Minute = 59 And Date.UtcNow.Second >= 57 Then Threading.Thread.Sleep(4000)
        ' Picks the whole-hour offset that makes local time 00:xx: UTC 21:xx gives 3, and UTC
        ' 05:xx gives 19, folded to -5.
        Dim offset As Integer = (24 - Date.UtcNow.Hour) Mod 24
        If offset > 12 Then offset -= 24
        Dim zone As String = Environment.GetEnvironmentVariable("TZ")
        ' Etc/GMT names carry the opposite sign, so an offset of 3 becomes Etc/GMT-3, which is
        ' three hours ahead of UTC.
        Environment.SetEnvironmentVariable("TZ", "Etc/GMT" & (-offset).ToString("+0;-0"))
        TimeZoneInfo.ClearCachedData()
        Try
            Dim main = StartProgram(3)
            ' Runs this thread's message loop for 0.8 s so the clock labels are filled before they
            ' are read.
            Dim ticks As Date = Date.UtcNow.AddSeconds(0.8)
            Do While Date.UtcNow < ticks
                System.Windows.Forms.Application.DoEvents()
            Loop
            ' Both expected hours follow from local 00:xx and the zone of 3 alone, whatever the
            ' real UTC hour is.
            Assert.Matches("^11:..:.. P\.M\.$", main.lbljer.Text)
            Assert.Matches("^09:..:.. P\.M\.$", main.lblgmt.Text)
        Finally
            ' Restores TZ even after a failed assertion; an unset TZ stays unset, because setting
            ' Nothing removes the variable.
            Environment.SetEnvironmentVariable("TZ", zone)
            TimeZoneInfo.ClearCachedData()
        End Try
    End Sub

    <Fact>
    Public Sub AboutAndRulesListTheirLines()
        ' Clearing the My.Forms slots makes fresh instances, so each count shows exactly one fill
        ' by BEGIN.
        Forms.frmabout = Nothing
        Forms.frmRules = Nothing
        StartProgram(-6)
        Dim about = Forms.frmabout.List1.Items
        Assert.Equal(60, about.Count)
        Assert.Equal("Cyrezo 5.0  <><", about(1))
        Assert.Contains("click on 'Save Changes' to create a default file.", about(49).ToString())
        Dim rules = Forms.frmRules.List1.Items
        Assert.Equal(54, rules.Count)
        Assert.Equal("     Rules for construction of the Modern Jewish calendar:", rules(1))
    End Sub

    <Fact>
    Public Sub SaveChangesWritesDefaultsThatTheNextStartReads()
        StartProgram(-6)
        Dim defaults = Forms.frmdefaults
        defaults.Show()
        Assert.Equal("Christmas (Dec. 25)+", defaults.CheckBox6.Text)
        ' The blank line, PRINTYN(0), and Christmas, PRINTYN(5), are turned off.
        defaults.txttime.Text = "-5"
        defaults.CheckBox1.CheckState = System.Windows.Forms.CheckState.Unchecked
        defaults.CheckBox6.CheckState = System.Windows.Forms.CheckState.Unchecked
        ClickAndAnswer(defaults.cmdsave)
        defaults.Hide()
        ' BEGIN reloads About and Rules; each line shows once.
        Assert.Equal(60, Forms.frmabout.List1.Items.Count)
        Assert.Equal(54, Forms.frmRules.List1.Items.Count)
        Dim saved = File.ReadAllLines("DEFAULTS.TXT")
        ' Zone line, 20 flag lines and a closing blank, the same layout that WriteDefaults writes.
        Assert.Equal(22, saved.Length)
        Assert.Equal({"-5 ", " 0 ", " 1 ", " 1 ", " 1 ", " 1 ", " 0 ", " 1 "}, saved.Take(8).ToArray())

        ' Checked again, so only the next start's READDEFAULTS can leave it unchecked.
        defaults.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        ' Zeroed so that the -5 read back below can only come from the file.
        TIMEZONE = 0
        Forms.frmmain = Nothing
        Forms.frmmain.Show()
        Assert.Equal(-5, TIMEZONE)
        Assert.Equal("-5", Forms.frmmain.lbltimezone.Text)
        Assert.Equal({0, 1, 1, 1, 1, 0, 1}, PRINTYN.Take(7).ToArray())
        ' frmdefaults was not reset, so this is the same instance that the new start refilled.
        Assert.Equal("-5", defaults.txttime.Text)
        Assert.Equal(System.Windows.Forms.CheckState.Unchecked, defaults.CheckBox6.CheckState)
        Assert.Equal(System.Windows.Forms.CheckState.Checked, defaults.CheckBox7.CheckState)
    End Sub

    <Fact>
    Public Sub TodaysHebrewYearFillsHolyDaysMonthsAndNewMoons()
        StartProgram(-6)
        Dim year As Integer = Hebrew.GetYear(Date.Today)
        Dim leap As Boolean = Hebrew.IsLeapYear(year)
        ' HebrewCalendar counts months from Tishri and adds Adar II in a leap year, so Nisan is
        ' its 8th month then and its 7th otherwise.
        Dim nisan As Integer = If(leap, 8, 7)
        Dim newYear As Date = Hebrew.ToDateTime(year, 1, 1, 0, 0, 0, 0)
        Dim passover As Date = Hebrew.ToDateTime(year, nisan, 15, 0, 0, 0, 0)

        Dim holy = Forms.frmdispholy
        Assert.Equal(Gregorian(newYear), holy.lblGregD01.Text)
        Assert.Equal(JulianDay(newYear).ToString(), holy.lblJulD01.Text)
        ' The program numbers months from Nisan, so Tishri is shown as 07.
        Assert.Equal("07 Tishri 01, " & year, holy.lblJewD01.Text)
        Assert.Equal(newYear.DayOfWeek.ToString(), holy.lblWeekDay01.Text)
        Assert.Equal(Gregorian(passover), holy.lblGregD10.Text)
        Assert.Equal("01 Nisan 15, " & year, holy.lblJewD10.Text)
        Assert.Equal(Gregorian(Hebrew.ToDateTime(year + 1, 1, 1, 0, 0, 0, 0)), holy.lblGregD19.Text)

        Dim months = Forms.frmcurrentj
        Assert.Equal("07 Tishri", months.lblJewM01.Text)
        Assert.Equal(Gregorian(newYear), months.lblGregD01.Text)
        ' The Nisan row's name depends on the leap year, so the label is found by its built name.
        Assert.Equal("01 Nisan", Text(months, "lblJewM" & nisan.ToString("00")))
        ' The row holds Nisan 1, 14 days before Passover on Nisan 15.
        Assert.Equal(Gregorian(passover.AddDays(-14)), Text(months, "lblGregD" & nisan.ToString("00")))
        ' Only a 13-month year fills row 13, with Ellul; otherwise the row is blank.
        Assert.Equal(If(leap, "06 Ellul", ""), months.lblJewM13.Text)

        ' Mean new moons: one lunar month apart, the first at most two days before Tishri 1.
        Dim moons = Forms.frmnewmoon
        Assert.Equal("07 Tishri", moons.lblJewM01.Text)
        Assert.Equal(Gregorian(newYear), moons.lbladgd01.Text)
        Dim first As Double = Double.Parse(moons.lblJulD01.Text)
        Assert.InRange(JulianDay(newYear) - Int(first), 0, 2)
        ' Successive mean new moons lie 29.530594135 days apart, compared to six decimal places.
        Assert.Equal(first + 29.530594135, Double.Parse(moons.lblJulD02.Text), 6)
    End Sub

    <Fact>
    Public Sub ComputeButtonFillsTheComputedYear()
        ComputeDate("04", "15", "1948")
        Dim holy = Forms.frmcomputed
        ' Iyar 5, 5708 is May 14, 1948, the day of reference 0.
        Assert.Equal("Friday", holy.lblWeekDay13.Text)
        Assert.Equal("02 Iyar 05, 5708", holy.lblJewD13.Text)
        Assert.Equal("05/14/+1948", holy.lblGregD13.Text)
        Assert.Equal("+0000000", holy.lblRefD13.Text)
        ' Before 05/14/1948 the reference date is negative.
        Assert.Equal("Monday", holy.lblWeekDay01.Text)
        Assert.Equal("09/15/+1947", holy.lblGregD01.Text)
        Assert.Equal("2432443", holy.lblJulD01.Text)
        ' 2432685 - 2432443 = 242 days earlier, shown as -0000242.
        Assert.Equal("-0000242", holy.lblRefD01.Text)
        ' Tishri 1 is day 2432443 and April 15 is day 2432656, so it is day 214 of the 385-day
        ' leap year; year 8 is 5707 mod 19 + 1.
        Assert.StartsWith("Jewish Day Number:  214 of  385   Year:  8", holy.lbllen.Text)

        Dim months = Forms.frmcompjcal
        Assert.Equal("09/15/+1947", months.lblGregD01.Text)
        Assert.Equal("13 Adar II", months.lblJewM07.Text)
        Assert.Equal("04/15/+1948", months.lblgreg.Text)
        Assert.Equal("01 Nisan 06, 5708", months.lbljew.Text)

        Dim moons = Forms.frmnmcomp
        Assert.Equal("09/15/+1947", moons.lbladgd01.Text)
        Assert.Equal("02 Iyar", moons.lblJewM09.Text)
    End Sub

    <Fact>
    Public Sub ComputedHeaderShowsTheHalfDayAndANegativeReferenceDate()
        ComputeDate("04", "16", "1948")
        ' April 16 is day 2432657: the half day gives 2432657.5, and 2432657 - 2432685 = -28.
        Assert.Equal("2432657.5", Forms.frmcomputed.lbljul.Text)
        Assert.Equal("-0000028", Forms.frmcomputed.lblref.Text)
    End Sub

    <Fact>
    Public Sub ComputeRefusesMonth13AndDay0()
        ' A valid date first fills frmcomputed, so the last assertion can show that the refused
        ' inputs leave it unchanged.
        ComputeDate("04", "15", "1948")
        ' Each refused field is overwritten with ERR.
        Assert.Equal("ERR", ComputeDate("13", "01", "2000").txtmm.Text)
        Assert.Equal("ERR", ComputeDate("01", "0", "2000").txtdd.Text)
        Assert.Equal("09/15/+1947", Forms.frmcomputed.lblGregD01.Text)
    End Sub

    ''' <summary>Saves 2026 and 2027 through one of frmhdmulti's buttons; returns the file's lines.</summary>
    Private Shared Function SaveYears(ByVal button As System.Windows.Forms.Button, ByVal tabs As String) As String()
        Dim multi = Forms.frmhdmulti
        multi.txtbegin.Text = "2026"
        multi.txtend.Text = "2027"
        multi.txttab.Text = tabs
        ' File names differ by button and tab flag, as in cmdsave0.txt, inside the test's own
        ' folder.
        multi.txtfileout.Text = button.Name & tabs & ".txt"
        ClickAndAnswer(button)
        Return File.ReadAllLines(multi.txtfileout.Text)
    End Function

    <Fact>
    Public Sub MultiYearFilesHoldTwoYearsInColumnsAndTabs()
        ' Christmas, PRINTYN(5), is not to be written.
        StartProgram(-6, 5)
        Dim multi = Forms.frmhdmulti
        multi.Show()
        ' A tab field that isn't a number throws, and each button's file is closed for the next save.
        multi.txttab.Text = "x"
        For Each button In {multi.cmdsave, multi.cmdmonths, multi.cmdsavenm}
            multi.txtfileout.Text = button.Name & "x.txt"
            ' A txttab of "x" cannot convert to a number, which raises InvalidCastException from
            ' each handler.
            Assert.Throws(Of InvalidCastException)(Sub() button.PerformClick())
        Next
        ' Columns: a header, then each year's rows and the blank line of PRINTYN(0).
        Dim holy = SaveYears(multi.cmdsave, "0")
        ' Two header lines, then 19 lines for each of the two years, the last of them blank, so
        ' holy(39) is the final blank.
        Assert.Equal(2 + 2 * (18 + 1), holy.Length)
        Assert.Equal("Holy Day                                          Weekday   Jewish               Gregorian   Julian    Ref. Date", holy(0))
        ' 5786 begins Sept. 23, 2025; 2460941 - 2432685 = 28256.
        Assert.Equal("Rosh Hashanah Present (Trumpets)                  Tuesday   07 Tishri 01, 5786   09/23/+2025  2460941  +0028256", holy(2))
        Assert.Equal("Pesa (Jewish Passover - Nisan 15)*                Thursday  01 Nisan 15, 5787    04/22/+2027  2461517  +0028832", holy(29))
        Assert.Equal("", holy(39))
        Assert.DoesNotContain(holy, Function(line) line.StartsWith("Christmas"))
        ' Tabs: no header.
        Assert.Equal({"Rosh Hashanah Present (Trumpets)", "Tuesday", "07 Tishri 01, 5786", "09/23/+2025", "2460941", "+0028256"}, SaveYears(multi.cmdsave, "1")(0).Split(ControlChars.Tab))

        Dim months = SaveYears(multi.cmdmonths, "0")
        ' Tishri has 30 days; the Jewish date's day is not zero-padded here.
        Assert.Equal("07 Tishri   30  Tuesday    07 Tishri 1, 5786   09/23/+2025    2460941   +0028256", months(2))
        ' 5786 has 12 months, 5787 13.
        Dim monthTabs = SaveYears(multi.cmdmonths, "1")
        ' Each year gives its months and then two further lines: 14 lines for 5786, 15 for 5787.
        Assert.Equal(12 + 2 + 13 + 2, monthTabs.Length)
        ' Index 15 is the second line of 5787's block, which starts at 14: 2461325 - 2432685 =
        ' 28640.
        Assert.Equal({"08 Heshvan", "30", "Monday", "08 Heshvan 1, 5787", "10/12/+2026", "2461325", "+0028640"}, monthTabs(15).Split(ControlChars.Tab))
        ' Index 27 is the first line after 5787's thirteen months.
        Assert.StartsWith("GC=305" & ControlChars.Tab & "   PGOLDEN=11", monthTabs(27))

        Dim moons = SaveYears(multi.cmdsavenm, "0")
        ' The time is the day fraction: 0.12434403 × 24 h = 2.9843 h, which is 02:59:03.3; after
        ' the bar come a whole day number and its weekday and date.
        Assert.Equal("07 Tishri    Saturday    09/12/+2026  2461295.12434403    02:59:03.325    |  2461295    Saturday    09/12/+2026", moons(17))
        ' Here the whole day, 2461651, lies two days after the day part of the new moon, 2461649.
        Assert.Equal({"06 Ellul", "Wednesday", "09/01/+2027", "2461649.49147366", "11:47:43.324", "|", "2461651", "Friday", "09/03/+2027"}, SaveYears(multi.cmdsavenm, "1")(26).Split(ControlChars.Tab))
        multi.Hide()
    End Sub
End Class
