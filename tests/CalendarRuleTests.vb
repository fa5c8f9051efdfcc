Imports Xunit
Imports CYREZO.Module1

''' <summary>The calendar rules that the jobs rest on.</summary>
Public Class CalendarRuleTests
    <Fact>
    Public Sub FindDayReadsDecemberAndJanuary()
        ' Day 2461388.5 reads as Dec. 14, 2026 with D at 1; 2461406.5 is 18 days later and crosses
        ' the year end, so month, day and year all roll to Jan. 1, 2027, and D moves on by 18 mod
        ' 7 = 4, to 5.
        XSD = 2461388.5
        FINDDAY()
        Assert.Equal({12, 14, 2026, 1}, {MJ, DJ, YJ, D})
        XSD = 2461406.5
        FINDDAY()
        Assert.Equal({1, 1, 2027, 5}, {MJ, DJ, YJ, D})
    End Sub

    <Fact>
    Public Sub LeapYearKeepsPassoverInNisanAndPurimInAdarII()
        ' Hebrew 5787 is a leap year, so Nisan is month row 08 of frmcompjcal and row 07 reads
        ' Adar II; Iyar 5 lies 20 days after Passover, April 22 to May 12.
        ComputeDate("01", "15", "2027")
        Dim holy = Forms.frmcomputed
        Assert.Equal({"Thursday", "01 Nisan 15, 5787", "04/22/+2027", "2461517"}, {holy.lblWeekDay10.Text, holy.lblJewD10.Text, holy.lblGregD10.Text, holy.lblJulD10.Text})
        Assert.Equal({"Tuesday", "13 Adar II 14, 5787", "03/23/+2027"}, {holy.lblWeekDay07.Text, holy.lblJewD07.Text, holy.lblGregD07.Text})
        Assert.Equal({"02 Iyar 05, 5787", "05/12/+2027"}, {holy.lblJewD13.Text, holy.lblGregD13.Text})
        Assert.Equal("01 Nisan", Forms.frmcompjcal.lblJewM08.Text)
    End Sub

    <Fact>
    Public Sub EasterBefore1582TakesItsWeekdayFromTheEasterYear()
        ' Hebrew year 5261 holds Jan. 1, 1501; Julian Easter 1501 is April 11 (day 2269398).
        ComputeDate("10", "15", "1500")
        Dim holy = Forms.frmcomputed
        ' Label 17 is expected 49 days, seven weeks, after the Easter day of label 12.
        Assert.Equal({"2269398", "2269447"}, {holy.lblJulD12.Text, holy.lblJulD17.Text})
    End Sub

    ''' <summary>Next year's Rosh Hashanah is postponed by the rules of next year's place in the cycle.</summary>
    <Theory>
    <InlineData("2004", "2453647", "10/04/+2005", 383)>
    <InlineData("1976", "2443399", "09/13/+1977", 353)>
    Public Sub NextRoshHashanahAndYearLength(ByVal year As String, ByVal julian As String, ByVal gregorian As String, ByVal days As Integer)
        ' Oct. 15 falls after that autumn's Rosh Hashanah, so row 19 must hold the following
        ' year's date.
        ComputeDate("10", "15", year)
        Dim holy = Forms.frmcomputed
        Assert.Equal({julian, gregorian}, {holy.lblJulD19.Text, holy.lblGregD19.Text})
        Assert.Equal(days, PYLEN)
    End Sub
End Class
