''' <summary>
''' Computes, for one Gregorian date, its Julian day number and the Jewish year that contains it,
''' with the postponed Rosh Hashanah, month starts and mean new moons. It also computes nineteen
''' holiday dates, shows all of this on forms and writes it to report files. DATESTATIC and
''' JULIANDATE produce the day number. JCALENDAR then finds the 19-year cycle, calls DEHIOTH for
''' postponements and fills the holiday and month arrays through FINDDAY, JCALSUB and EASTERC. All
''' state is module-wide and many short names double as scratch between routines, so the calls must
''' run in that order. COMPUTED chooses between the clock's date with the present-date forms and a
''' preset date with the computed-date forms.
''' </summary>
Module Module1
    ''' <summary>
    ''' Every field is shared by all routines, and several short names serve more than one routine.
    ''' FINDDAY overwrites A, AA, BB, CC, DD, EE, FF, ZZ, DJ, MJ, YJ and D on each call. That is why
    ''' JCALENDAR copies its month-layout bounds BB and EE into BBX and EEX, and why DATESTATIC
    ''' reloads DD from RDD each time. Any new FINDDAY call placed between a write and a read of
    ''' these names changes what the read sees.
    ''' </summary>
    Public A, AA, CRH, CRHM, DP, FF, FROSHNM, FSD, JSD, LUNARMONTH, LYD, MOLADOTH, NMOLADOTH As Double
    Public NMT1, NMT2, NMT4, NMT5, NMT7, NMT8, NRHM, NSD, P, PFSD, PPC, PYSD, Q, RDATE, RYD, SD, SDRF As Double
    Public TODAYJD, XSD, XSDN, XX, YRF, YSD, ZX, ZZ, x2, x3, x7 As Double
    Public x4, x5, x6 As Integer
    ''' <summary>
    ''' COMPUTED is the mode flag read by DATESTATIC, JCALSUB and the three Update routines. 0 means
    ''' the clock's date and the present-date forms; 1 means a date held in RYY, RMM and RDD and the
    ''' computed-date forms.
    ''' </summary>
    Public AY, AX, BB, BBX, C, CC, CD, COMPUTED, CY, D, DA, DD, DDR, DEH, DISPLAYSET, DJ As Integer
    Public EASTERCENT, EASTERDAY, EASTERMONTH, EASTREMAINDER, EE, EEX, ESC, FRF, GC, GOLDEN, GY, H As Integer
    Public HH3, HH4, HH5, HH6, HOLYR, I, IC, IM, IMON, IMONZ, JD, JDSET, JERUSALEM, JM, JNM, LN, LY, MJ, MM As Integer
    Public MONR, MULTIB, MULTIE, MS, NCY, NEWDAY, NGOLDEN, NJD, NLEAP, NLN, NMT3, NMT6, NUMMONTHS As Integer
    Public PGC, PGOLDEN, PJD, PLN, PM, PYLEN, RDD, RMM, ROSHY, RSD, RYY, SA, SB, SLY, TABYES As Integer
    Public TEMPA, TEMPB, TEMPC, TEMPD, TEMPE, TEMPX, TIMEZONE, WD2, X, XXD, YA As Integer
    Public JEWYEAR, JEWYEARZ, YJ, YLEN, YR, YS, YY, YYY As Integer
    Public B, BL, C2, D2, DT, FILEOUT, FRFJD, FROSH, GMTIME, GPM, HH1, HH2, HH7, HH8, HH9, HPM2 As String
    Public JEWMON, JEWMONZ, JPM, PROSH, RDT, RESPONSE, TI, TIME1, TIME2, TIME3, TIME4 As String
    Public TODAYRD, TODAYGREG, TODAYDAY, TODAYJEWISH, TODAYJEWISHN As String
    Public NEWMOON(13) As Double, NLJ(20) As Double, NYJ(20) As Double
    Public FLY(20) As Integer, HOLYJD(20) As Integer, HOLYRD(20) As Integer, JMONJD(14) As Integer, JMONLEN(14) As Integer
    ''' <summary>
    ''' JMONN holds six blocks of cumulative day offsets from Tishri 1, one block per year length.
    ''' PRINTYN(0) is the blank-line flag and PRINTYN(1) to PRINTYN(19) choose which holidays
    ''' SAVEHOLY writes; a value of 1 means the matching checkbox is checked.
    ''' </summary>
    Public JMONN(75) As Integer, JMONRD(14) As Integer, LJY(20) As Integer, PLY(20) As Integer, PRINTN(19) As Integer, PRINTYN(19) As Integer
    ''' <summary>
    ''' The HOLY string arrays run in parallel and are indexed by the holiday numbers named in
    ''' HOLYD, 1 to 19. For each holiday they hold the weekday name, Jewish date text, Gregorian
    ''' text as month/day/signed year, day number text and offset-from-RDATE text. Index 0 is used
    ''' only by HOLYD, for the blank-line label.
    ''' </summary>
    Public HOLYD(19) As String, HOLYGD(19) As String, HOLYJDSTR(19) As String, HOLYJEWD(19) As String, HOLYRDSTR(19) As String, HOLYWD(19) As String
    Public INFO(60) As String, JEWDATE(14) As String, JMON(25) As String, JMONDAY(14) As String, JMONGREG(14) As String, JMONJDSTR(14) As String
    ''' <summary>
    ''' NMGREG, NMJCAL, NMT and NMWD describe the NEWMOON entries with the same index: Gregorian
    ''' date, Jewish date, time of day as hh:mm:ss.sss and weekday name.
    ''' </summary>
    Public JMONNAME(14) As String, JMONRDSTR(14) As String, NMGREG(14) As String, NMJCAL(14) As String, NMT(14) As String, NMWD(14) As String
    ''' <summary>
    ''' WD turns FINDDAY's weekday number D, where 0 is Sunday and 6 is Saturday, into a name.
    ''' </summary>
    Public RULES(55) As String, WD(7) As String

    ''' <summary>
    ''' Computes and shows everything for the clock's date. COMPUTED is cleared first so DATESTATIC
    ''' reads the system date. JULIANDATE then turns that date into the day number SD, and JCALENDAR
    ''' builds the Jewish year from it. The P-prefixed copies taken afterward keep this date's year
    ''' length, cycle position and month-start day numbers after a run with COMPUTED = 1 overwrites
    ''' the working values.
    ''' </summary>
    Public Sub BEGIN()
        COMPUTED = 0
        LOADABOUT()
        LOADRULES()
        ' DATESTATIC must run before JULIANDATE because it fills RYY, RMM and RSD, which
        ' JULIANDATE reads.
        DATESTATIC()
        JULIANDATE()
        ' JCALENDAR reads JSD, not SD, so the day number is copied across before it runs. SLY
        ' keeps the leap flag for the day-of-year label.
        JSD = SD
        SLY = LY 'sly = size of last year
        JCALENDAR()
        PROSH = Str(YRF)
        PYSD = CRHM
        PFSD = NRHM
        PYLEN = YLEN
        PGC = GC
        PGOLDEN = GOLDEN
        PLN = LN
        PJD = JM
        NJD = JNM
    End Sub
    ''' <summary>
    ''' Sets computed mode before clearing, so UPDATEHOLY and UPDATEMONTHS push the blanked arrays
    ''' to frmcomputed and frmcompjcal. JCALENDAR calls whichever of this and CLEARPRESENT matches
    ''' COMPUTED, so the flag keeps its value through that call.
    ''' </summary>
    Public Sub CLEARCOMPUTED()
        COMPUTED = 1
        CLRSUB()
        UPDATEHOLY()
        UPDATEMONTHS()
    End Sub
    ''' <summary>
    ''' Clears the holiday and month arrays in present mode and pushes the blanks to frmmain,
    ''' frmdispholy and frmcurrentj through the two Update routines.
    ''' </summary>
    Public Sub CLEARPRESENT()
        COMPUTED = 0
        CLRSUB()
        UPDATEHOLY()
        UPDATEMONTHS()
    End Sub
    ''' <summary>
    ''' Blanks holiday slots 1 to 19 and month slots 1 to 13, so a 12-month year shown after a
    ''' 13-month one has no leftover thirteenth row. Index 0 of each array and JMONJD(14) are left
    ''' as they are.
    ''' </summary>
    Public Sub CLRSUB()
        For I = 1 To 19
            HOLYWD(I) = "" : HOLYJEWD(I) = "" : HOLYGD(I) = "" : HOLYJDSTR(I) = ""
            HOLYJD(I) = 0 : HOLYJDSTR(I) = ""
            HOLYRD(I) = 0 : HOLYRDSTR(I) = ""
        Next I


        For I = 1 To 13
            JMONNAME(I) = "" : JMONLEN(I) = 0 : JEWDATE(I) = "" : JMONGREG(I) = ""
            JMONJDSTR(I) = "" : JMONJD(I) = 0
            JMONRD(I) = 0 : JMONRDSTR(I) = ""

        Next I
    End Sub
    ''' <summary>
    ''' Sets YY, MM, DD, the day of year JD, the leap flags LY and NLEAP, and the display text DT.
    ''' It works from the clock date when COMPUTED is 0, or from the date already held in RYY, RMM
    ''' and RDD otherwise. LY starts at 0 each call and only the century rules below raise it.
    ''' </summary>
    Public Sub DATESTATIC()
        TI = TimeString
        LY = 0
        If COMPUTED = 0 Then
            ' DateString gives the date as MM-dd-yyyy. The year is therefore the last four
            ' characters, the month the first two and the day characters 4 and 5.
            DT = DateString
            B = Right(DT, 4)
            YY = CInt(Val(B))
            MM = CInt(Val(Left(DT, 2)))
            DD = CInt(Val(Mid(DT, 4, 2)))
            RSD = DD
            RYY = YY
            RDD = DD
            RMM = MM
        End If

        ' Both modes end up reading RYY, RDD and RMM. DD is reloaded on every call because FINDDAY
        ' reuses DD as a working value.
        YY = RYY
        DD = RDD
        MM = RMM
        RSD = DD

        WD(0) = "Sunday"
        WD(1) = "Monday"
        WD(2) = "Tuesday"
        WD(3) = "Wednesday"
        WD(4) = "Thursday"
        WD(5) = "Friday"
        WD(6) = "Saturday"

        ' NLEAP is the Gregorian leap flag of the following year, YY + 1. EASTERC reads it when
        ' the Easter year is YY + 1. Example: YY = 2099 tests 2100, which is divisible by 100 with
        ' NCY = 21, not a multiple of 4, so NLEAP stays 0.
        NLEAP = 0 'leap year = 1
        If Int(YY + 1) Mod 4 = 0 Then
            NLEAP = 1
            If NLEAP = 1 Then
                If Int(YY + 1) Mod 100 = 0 Then
                    NCY = Int((YY + 1) / 100)
                    If NCY Mod 4 <> 0 Then NLEAP = 0 'common year = 0
                End If
            End If
        End If

        ' CY is the century and AY the year within it. YR is AY reduced into 1..28 by steps of 28,
        ' with 0 staying 0. This keeps AY's remainder mod 4, since 28 is a multiple of 4.
        CY = Int(YY / 100)
        AY = YY - CY * 100

        YR = AY
        Do Until YR <= 28
            YR = YR - 28
        Loop
        ' CD starts from a per-century constant chosen by CY mod 4: 1 gives 6, 2 gives 4, 3 gives
        ' 2 and 0 gives 15. For any whole CY exactly one of the four tests is true.
        If Int((CY - 1) / 4) * 4 = CY - 1 Then X = 1 : CD = 6
        If Int((CY - 2) / 4) * 4 = CY - 2 Then X = 2 : CD = 4
        If Int((CY - 3) / 4) * 4 = CY - 3 Then X = 3 : CD = 2
        If Int((CY - 4) / 4) * 4 = CY - 4 Then X = 4 : CD = 15

        ' LY = 1 marks a Gregorian leap year. That is a century year whose century is divisible by
        ' 4, or a non-century year whose YR, and so AY, is divisible by 4. Example: YY = 1900
        ' gives CY = 19, AY = 0 and LY = 0; YY = 2024 gives AY = 24, YR = 24 and LY = 1.
        If Int(CY / 4) = CY / 4 And AY = 0 Then LY = 1
        If Int(YR / 4) = YR / 4 And AY <> 0 Then LY = 1
        ' CD is reduced by sevens into 8..14 in a leap year and into 1..7 otherwise. The later
        ' test CD <= 7 is therefore the same as LY = 0.
        CD = CD + YR + Int(YR / 4) - LY
        If LY = 1 Then
            Do Until CD <= 14
                CD = CD - 7
            Loop
            Do Until CD >= 8
                CD = CD + 7
            Loop
        Else
            Do Until CD <= 7
                CD = CD - 7
            Loop
            Do Until CD >= 1
                CD = CD + 7
            Loop
        End If

        WD2 = CD 'WD2=weekday sunday=1 thru sat = 7  vba sunday=0, sat = 6 * + 1 to date
        Do Until WD2 <= 7
            WD2 = WD2 - 7
        Loop

        ' DA is the day of the month reduced into 1..7 by sevens. JCALENDAR later overwrites it
        ' with FINDDAY weekdays.
        DA = DD
        Do Until DA <= 7
            DA = DA - 7
        Loop

        ' X is the number of days before month MM, taken mod 7. This first table is for common
        ' years, where March gives 59 mod 7 = 3. The table below, reached only when CD > 7, counts
        ' the leap day from March on, so March gives 60 mod 7 = 4.
        If CD <= 7 Then
            If MM = 1 Or MM = 10 Then X = 0 : GoTo 1
            If MM = 2 Or MM = 3 Or MM = 11 Then X = 3 : GoTo 1
            If MM = 4 Or MM = 7 Then X = 6 : GoTo 1
            If MM = 5 Then X = 1
            If MM = 6 Then X = 4
            If MM = 8 Then X = 2
            If MM = 9 Or MM = 12 Then X = 5
            GoTo 1
        End If

        If MM = 1 Or MM = 4 Or MM = 7 Then X = 0
        If MM = 5 Then X = 2
        If MM = 2 Or MM = 8 Then X = 3
        If MM = 3 Or MM = 11 Then X = 4
        If MM = 6 Then X = 5
        If MM = 9 Or MM = 12 Then X = 6
        If MM = 10 Then X = 1

1:      Select Case MM
            ' JD is the day of the year: the days before the month, plus DD, plus LY from March
            ' on. Example: March 1 in a leap year gives 59 + 1 + 1 = 61. B receives the month name
            ' with a trailing space, ready for DT.
            Case 1
                JD = DD
                B = "January "
            Case 2
                JD = 31 + DD
                B = "February "
            Case 3
                JD = 59 + DD + LY
                B = "March "
            Case 4
                JD = 90 + DD + LY
                B = "April "
            Case 5
                JD = 120 + DD + LY
                B = "May "
            Case 6
                JD = 151 + DD + LY
                B = "June "
            Case 7
                JD = 181 + DD + LY
                B = "July "
            Case 8
                JD = 212 + DD + LY
                B = "August "
            Case 9
                JD = 243 + DD + LY
                B = "September "
            Case 10
                JD = 273 + DD + LY
                B = "October "
            Case 11
                JD = 304 + DD + LY
                B = "November "
            Case 12
                JD = 334 + DD + LY
                B = "December "
        End Select
        C2 = ", " + Trim(Str(YY))
        ' The day text is cut from characters 4 and 5 of DT as it stands here, and a leading zero
        ' becomes a space. DT ends up as month name, day, comma and year.
        D2 = Mid(DT, 4, 2)
        If Left(D2, 1) = "0" Then D2 = " " + Right(D2, 1)
        DT = B + D2 + C2
    End Sub
    ''' <summary>
    ''' Applies the Rosh Hashanah postponement rules to CRH, a day number with fraction. Its weekday
    ''' must already be in DA, with 0 for Sunday, from a FINDDAY call. Each rule moves CRH and DA
    ''' forward together and jumps to the end, so at most one of the four tests fires. DEH is set to
    ''' 1, 2, 3 or 4 on some paths and otherwise stays 0. Callers set GOLDEN first because the last
    ''' two tests read LJY and PLY at that index.
    ''' </summary>
    Public Sub DEHIOTH()
        DEH = 0
        ' DP is the part of the day number after the decimal point; the thresholds below compare
        ' against it.
        DP = CRH - Int(CRH)
        ' Weekdays 0, 3 and 5 (Sunday, Wednesday, Friday) move forward one day. The move lands on
        ' 1, 4 or 6, so no wrap is needed, and the fraction is not examined on this path.
        If DA = 0 Or DA = 3 Or DA = 5 Then DA = DA + 1 : CRH = CRH + 1 : DEH = 1 : GoTo 1
        ' A fraction of 0.75 or more moves one day, wrapping Saturday round to Sunday. If that
        ' lands on a barred weekday, one more day is added. Example: a fraction of 0.8 on Thursday
        ' (DA = 4) moves to Friday, which is barred, so the result is Saturday with CRH + 2 and
        ' DEH = 2.
        If DP >= 0.75 Then
            DA = DA + 1
            CRH = CRH + 1
            If DA > 6 Then DA = DA - 7
            If DA = 0 Or DA = 3 Or DA = 5 Then DA = DA + 1 : CRH = CRH + 1 : DEH = 2 : GoTo 1
            GoTo 1
        End If

        ' In a 12-month year (LJY = 0), a Tuesday (DA = 2) with a fraction at or above 0.38287037
        ' moves two days to Thursday. Since 2 + 2 never exceeds 6, the wrap below never fires.
        If DP >= 0.38287037 And DA = 2 And LJY(GOLDEN) = 0 Then
            DA = DA + 2
            CRH = CRH + 2
            If DA > 6 Then DA = DA - 7
            DEH = 3
            GoTo 1
        End If

        ' In a 12-month year that follows a 13-month year (PLY = 1), a Monday (DA = 1) with a
        ' fraction at or above 0.647723765 moves one day to Tuesday.
        If LJY(GOLDEN) = 0 And PLY(GOLDEN) = 1 And DA = 1 And DP >= 0.647723765 Then
            DA = DA + 1
            CRH = CRH + 1
            If DA = 0 Or DA = 3 Or DA = 5 Then DA = DA + 1 : CRH = CRH + 1 : DEH = 4
            GoTo 1
        End If

1:
    End Sub
    ''' <summary>
    ''' Computes Easter Sunday for year YYY as EASTERDAY, counted from March 1 so that 32 means
    ''' April 1, and converts it to a month and day. It then places the date as a day number counted
    ''' from HOLYJD(6), the January 1 that JCALENDAR chose for that year. It fills holiday slot 12
    ''' with that Sunday and slot 17 with the day 49 days later. It must run after the month table
    ''' is built because JCALSUB reads it for the Jewish dates.
    ''' </summary>
    Public Sub EASTERC()
        EASTERDAY = 0
        EASTERMONTH = 0
        ' CENTURY and REMAIN19 come from YYY, which JCALENDAR sets to YY or YY + 1 just before the
        ' call.
        Dim CENTURY As Integer = YYY \ 100
        Dim REMAIN19 As Integer = YYY Mod 19 'golden number less one
        Dim REPLY As String
        ' Dates before 1582 use the Julian-calendar formula; later years use the Gregorian one
        ' with century corrections. The test is on YY while the cycle and weekday values come
        ' from YYY, and YYY may be YY + 1.
        If YY < 1582 Then
            ' TEMPA is a day counted from March 1, between 21 and 50. TEMPB, TEMPC and TEMPD are
            ' weekday terms mod 7. TEMPE, from 1 to 7, is the step to the following Sunday, so
            ' EASTERDAY always lands after TEMPA.
            TEMPA = (225 - 11 * REMAIN19) Mod 30 + 21
            TEMPB = (TEMPA - 19) Mod 7
            TEMPC = (40 - CENTURY) Mod 7
            TEMPX = YYY Mod 100
            TEMPD = (TEMPX + TEMPX \ 4) Mod 7
            TEMPE = ((20 - TEMPB - TEMPC - TEMPD) Mod 7) + 1
            EASTERDAY = TEMPA + TEMPE
        Else
            ' TEMPX starts from the century and the 19-year remainder and takes off 1 or 2 for the
            ' centuries listed; centuries outside 21..40 get no listed correction. Mod 30 then
            ' gives TEMPA between 21 and 50, trimmed by one when TEMPX is 29, or when it is 28
            ' with REMAIN19 above 10. Example: YYY = 2024 gives CENTURY 20, REMAIN19 10 and TEMPX
            ' = 2 + 202 - 110 = 94. That reduces to 4, so TEMPA = 25 and TEMPB = 6.
            TEMPX = ((CENTURY - 15) \ 2) + 202 - 11 * REMAIN19
            Select Case CENTURY
                Case 21, 24, 25, 27, 28, 29, 30, 31, 32, 34, 35, 38
                    TEMPX = TEMPX - 1
                Case 33, 36, 37, 39, 40
                    TEMPX = TEMPX - 2
            End Select
            TEMPX = TEMPX Mod 30

            TEMPA = TEMPX + 21
            If TEMPX = 29 Then TEMPA = TEMPA - 1
            If TEMPX = 28 And REMAIN19 > 10 Then TEMPA = TEMPA - 1


            TEMPB = (TEMPA - 19) Mod 7

            ' For CENTURY up to 40, TEMPC ends as 0, 1, 3 or 5, and TEMPB + TEMPC + TEMPD is at
            ' most 17. Twenty minus that stays positive, so the Mod 7 below stays non-negative.
            ' Continuing the example, TEMPC = 0, TEMPD = (24 + 6) mod 7 = 2 and TEMPE = (12 mod 7)
            ' + 1 = 6. EASTERDAY is then 31, day 31 of month 3.
            TEMPC = (40 - CENTURY) Mod 4
            If TEMPC = 3 Then TEMPC = TEMPC + 1
            If TEMPC > 1 Then TEMPC = TEMPC + 1

            TEMPX = YYY Mod 100
            TEMPD = (TEMPX + TEMPX \ 4) Mod 7

            TEMPE = ((20 - TEMPB - TEMPC - TEMPD) Mod 7) + 1
            EASTERDAY = TEMPA + TEMPE
        End If
        ' Because EASTERDAY counts from March 1, subtracting 31 turns 32 into day 1 of April.
        If EASTERDAY > 61 Then
            EASTERDAY = EASTERDAY - 61
            EASTERMONTH = 5
        ElseIf EASTERDAY > 31 Then
            EASTERDAY = EASTERDAY - 31
            EASTERMONTH = 4
        Else
            EASTERMONTH = 3
        End If
        ' A zero month or day shows a message box, but the placement steps below still run with
        ' the values as they are.
        If EASTERMONTH = 0 Or EASTERDAY = 0 Then
            B = "ERROR IN COMPUTING EASTER"
            REPLY = MsgBox(B)
        End If
        'Begin Easter calculation for the year JSD is located
        If EASTERMONTH = 3 Then
            If YY = YYY Then
                XSD = HOLYJD(6) + 59 + LY + EASTERDAY - 1
            Else
                XSD = HOLYJD(6) + 59 + NLEAP + EASTERDAY - 1
            End If
        Else
            If YY = YYY Then
                XSD = HOLYJD(6) + 90 + LY + EASTERDAY - 1
            Else
                XSD = HOLYJD(6) + 90 + NLEAP + EASTERDAY - 1
            End If
        End If
        ' FINDDAY expects an integer day number plus one half; the same form is used before every
        ' FINDDAY call in this module.
        XSD = Int(XSD) + 0.5

        FINDDAY()
        DA = D
        HOLYJDSTR(12) = Str(Int(XSD))
        HOLYJD(12) = Int(XSD)
        ' HOLYRD holds the offset from RDATE. Negative offsets format with their minus sign and
        ' seven digits, and others get a plus sign; for example, 1234 becomes "+0001234".
        HOLYRD(12) = Int(XSD) - RDATE
        If HOLYRD(12) < 0 Then HOLYRDSTR(12) = Format(HOLYRD(12), "0000000") Else HOLYRDSTR(12) = Format(HOLYRD(12), "+0000000")
        ' HOLYGD is the date FINDDAY just produced, written as two-digit month, two-digit day and
        ' signed four-digit year.
        HOLYGD(12) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(12) = WD(DA)
        JCALSUB()
        HOLYJEWD(12) = JEWMON
        XSD = Int(XSD) + 0.5 + 49 'add 49 days to get easter pentecost date
        FINDDAY()
        DA = D
        HOLYJD(17) = Int(XSD)
        HOLYRD(17) = Int(XSD) - RDATE
        If HOLYRD(17) < 0 Then HOLYRDSTR(17) = Format(HOLYRD(17), "0000000") Else HOLYRDSTR(17) = Format(HOLYRD(17), "+0000000")
        HOLYGD(17) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(17) = WD(DA)
        FINDDAY()
        DA = D
        JCALSUB()
        HOLYJEWD(17) = JEWMON
    End Sub
    ''' <summary>
    ''' Converts XSD into a calendar date in MJ, DJ and YJ and a weekday in D, with 0 for Sunday.
    ''' Callers pass an integer day number plus 0.5. Adding 0.5 again makes ZZ the next integer with
    ''' FF = 0, while the weekday uses Int(XSD), the integer that was passed. Example: XSD =
    ''' 2451544.5 gives ZZ = 2451545, A = 15, AX = 2451558, BB = 2453082, CC = 6715 and EE = 14.
    ''' That yields DJ = 1, MJ = 1 and YJ = 2000, and D = (2451544 mod 7) + 2 = 6, Saturday.
    ''' </summary>
    Public Sub FINDDAY()
        AA = XSD + 0.5
        ZZ = Int(AA)
        FF = AA - ZZ

        ' Day numbers below 2299161 are read as Julian-calendar dates. From there on, A counts the
        ' Gregorian century correction, which is added to AX less its quarter.
        If ZZ < 2299161 Then
            AX = ZZ
        Else
            A = Int((ZZ - 1867216.25) / 36524.25)
            AX = ZZ + 1 + A - Int(A / 4)
        End If
        BB = AX + 1524
        CC = Int((BB - 122.1) / 365.25)
        DD = Int(365.25 * CC)
        EE = Int((BB - DD) / 30.6001)
        DJ = BB - DD - Int(30.6001 * EE) + FF
        ' EE counts months from March as 4 to 15, so 14 and 15 are January and February. Those two
        ' take a year one higher, CC - 4715 instead of CC - 4716.
        If EE < 13.5 Then MJ = EE - 1 Else MJ = EE - 13
        If MJ > 2.5 Then YJ = CC - 4716 Else YJ = CC - 4715
        A = Int(XSD) 'find day of the week
        ' D is the remainder of Int(XSD) divided by 7, plus 2, folded into 0..6. The + 0.5 keeps
        ' floating error in the fraction from dropping a whole day.
        D = Int(((A / 7) - Int(A / 7)) * 7 + 0.5) + 2
        If D > 6 Then D = D - 7
        If D < 0 Then D = D + 7
    End Sub
    ''' <summary>
    ''' Starting from the day number JSD, this routine finds the 19-year cycle and the year within
    ''' it, and the postponed Rosh Hashanah of this year and of the next. It then derives the year
    ''' length and month layout, the 19 holiday slots, the date's own descriptions and the mean new
    ''' moons, and sends them to the forms for the current mode. It relies on DATESTATIC's JD, LY,
    ''' NLEAP and YY for the January, December and May holidays and for Easter. Later steps read
    ''' values that earlier ones leave in CRHM, NRHM, MOLADOTH, NUMMONTHS, BBX and JMONJD, so its
    ''' order matters.
    ''' </summary>
    Public Sub JCALENDAR()
        HOLYD(1) = "Rosh Hashanah Present (Trumpets)"
        HOLYD(2) = "Yom Kippur (Atonement)"
        HOLYD(3) = "Succoth (Tabernacles)"
        HOLYD(4) = "Hanukah (Kislev 25)*"
        HOLYD(5) = "Christmas (Dec. 25)+"
        HOLYD(6) = "New Years (Jan. 1)+"
        HOLYD(7) = "Purim (Adar 14 or Adar2 14 [Feast of Lots])*"
        HOLYD(8) = "Nisan 1 (Nisan 1)+"
        HOLYD(9) = "Biblical Passover (Nisan 14)"
        HOLYD(10) = "Pesa (Jewish Passover - Nisan 15)*"
        HOLYD(11) = "Easter (Biblical-1st Sunday after Passover)"
        HOLYD(12) = "Easter (Modern)+"
        HOLYD(13) = "Israel's Anniv. Jewish (Iyar 5)*"
        HOLYD(14) = "Israel's Anniv. Gregorian (May 14)+"
        HOLYD(15) = "Shavouth (50 days from Jewish Passover)*"
        HOLYD(16) = "Biblical Pentecost (49 days from Biblical Easter)"
        HOLYD(17) = "Pentecost (49 days from Modern Easter)+"
        HOLYD(18) = "Ab 9 (Destruction of Temples)*"
        HOLYD(19) = "Rosh Hashanah Next"
        ' RYD and LYD are 12 and 13 times LUNARMONTH: the mean lengths of a 12-month and a
        ' 13-month year. Every "RD" offset below is measured from RDATE.
        RDATE = 2432685 : RYD = 354.36712962 : LYD = 383.897723755 : LUNARMONTH = 29.530594135
        ' Cycle years 3, 6, 8, 11, 14, 17 and 19 add LYD and the rest add RYD. Entry 20 therefore
        ' reaches 12 × RYD + 7 × LYD, one whole cycle, which lets year 19 look one year ahead.
        NYJ(1) = 0 : NLJ(1) = 0
        NYJ(2) = 354.36712962 : NLJ(2) = 0
        NYJ(3) = 708.73425924 : NLJ(3) = 0
        NYJ(4) = 708.73425924 : NLJ(4) = 383.897723755
        NYJ(5) = 1063.10138886 : NLJ(5) = 383.897723755
        NYJ(6) = 1417.46851848 : NLJ(6) = 383.897723755
        NYJ(7) = 1417.46851848 : NLJ(7) = 767.79544751
        NYJ(8) = 1771.8356481 : NLJ(8) = 767.79544751
        NYJ(9) = 1771.8356481 : NLJ(9) = 1151.693171265
        NYJ(10) = 2126.20277772 : NLJ(10) = 1151.693171265
        NYJ(11) = 2480.56990734 : NLJ(11) = 1151.693171265
        NYJ(12) = 2480.56990734 : NLJ(12) = 1535.59089502
        NYJ(13) = 2834.93703696 : NLJ(13) = 1535.59089502
        NYJ(14) = 3189.30416658 : NLJ(14) = 1535.59089502
        NYJ(15) = 3189.30416658 : NLJ(15) = 1919.488618775
        NYJ(16) = 3543.6712962 : NLJ(16) = 1919.488618775
        NYJ(17) = 3898.03842582 : NLJ(17) = 1919.488618775
        NYJ(18) = 3898.03842582 : NLJ(18) = 2303.38634253
        NYJ(19) = 4252.40555544 : NLJ(19) = 2303.38634253
        NYJ(20) = 4252.40555544 : NLJ(20) = 2687.284066285

        ' LJY marks the 13-month years 3, 6, 8, 11, 14, 17 and 19, and PLY(I) repeats LJY(I - 1).
        ' PLY(1) and PLY(20) are set because year 19 of the cycle before has 13 months.
        LJY(1) = 0 : PLY(1) = 1 : FLY(1) = 0
        LJY(2) = 0 : PLY(2) = 0 : FLY(2) = 1
        LJY(3) = 1 : PLY(3) = 0 : FLY(3) = 0
        LJY(4) = 0 : PLY(4) = 1 : FLY(4) = 0
        LJY(5) = 0 : PLY(5) = 0 : FLY(5) = 1
        LJY(6) = 1 : PLY(6) = 0 : FLY(6) = 0
        LJY(7) = 0 : PLY(7) = 1 : FLY(7) = 1
        LJY(8) = 1 : PLY(8) = 0 : FLY(8) = 0 'start 8th jewish year
        LJY(9) = 0 : PLY(9) = 1 : FLY(9) = 0
        LJY(10) = 0 : PLY(10) = 0 : FLY(10) = 1
        LJY(11) = 1 : PLY(11) = 0 : FLY(11) = 0
        LJY(12) = 0 : PLY(12) = 1 : FLY(12) = 0
        LJY(13) = 0 : PLY(13) = 0 : FLY(13) = 1
        LJY(14) = 1 : PLY(14) = 0 : FLY(14) = 0
        LJY(15) = 0 : PLY(15) = 1 : FLY(15) = 0
        LJY(16) = 0 : PLY(16) = 0 : FLY(16) = 1
        LJY(17) = 1 : PLY(17) = 0 : FLY(17) = 0
        LJY(18) = 0 : PLY(18) = 1 : FLY(18) = 1
        LJY(19) = 1 : PLY(19) = 0 : FLY(19) = 0
        LJY(20) = 0 : PLY(20) = 1 : FLY(20) = 0


        JMON(1) = "07 Tishri" : JMON(14) = "08 Heshvan"
        JMON(2) = "08 Heshvan" : JMON(15) = "09 Kislev"
        JMON(3) = "09 Kislev" : JMON(16) = "10 Tebeth"
        JMON(4) = "10 Tebeth" : JMON(17) = "11 Shebat"
        JMON(5) = "11 Shebat" : JMON(18) = "12 Adar I"
        JMON(6) = "12 Adar" : JMON(19) = "13 Adar II"
        JMON(7) = "01 Nisan" : JMON(20) = "01 Nisan"
        JMON(8) = "02 Iyar" : JMON(21) = "02 Iyar"
        JMON(9) = "03 Sivan" : JMON(22) = "03 Sivan"
        JMON(10) = "04 Tammuz" : JMON(23) = "04 Tammuz"
        JMON(11) = "05 Ab" : JMON(24) = "05 Ab"
        JMON(12) = "06 Ellul" : JMON(25) = "06 Ellul"
        JMON(13) = "07 Tishri"

        ' Entry k of a block is the day offset from Tishri 1 to the start of month k + 1. The
        ' blocks cover 354 days (entries 1 to 12), 353 (13 to 24, one less from Kislev's end on)
        ' and 355 (25 to 36, one more from Heshvan's end on). The 13-month blocks follow: 384 (37
        ' to 49), 383 (50 to 62) and 385 (63 to 75). For example, JMONN(15) = 88 puts Tebeth 1 of
        ' a 353-day year 88 days after Tishri 1.
        JMONN(1) = 30 : JMONN(13) = 30 : JMONN(25) = 30
        JMONN(2) = 59 : JMONN(14) = 59 : JMONN(26) = 60
        JMONN(3) = 89 : JMONN(15) = 88 : JMONN(27) = 90
        JMONN(4) = 118 : JMONN(16) = 117 : JMONN(28) = 119
        JMONN(5) = 148 : JMONN(17) = 147 : JMONN(29) = 149
        JMONN(6) = 177 : JMONN(18) = 176 : JMONN(30) = 178
        JMONN(7) = 207 : JMONN(19) = 206 : JMONN(31) = 208
        JMONN(8) = 236 : JMONN(20) = 235 : JMONN(32) = 237
        JMONN(9) = 266 : JMONN(21) = 265 : JMONN(33) = 267
        JMONN(10) = 295 : JMONN(22) = 294 : JMONN(34) = 296
        JMONN(11) = 325 : JMONN(23) = 324 : JMONN(35) = 326
        JMONN(12) = 354 : JMONN(24) = 353 : JMONN(36) = 355

        JMONN(37) = 30 : JMONN(50) = 30 : JMONN(63) = 30
        JMONN(38) = 59 : JMONN(51) = 59 : JMONN(64) = 60
        JMONN(39) = 89 : JMONN(52) = 88 : JMONN(65) = 90
        JMONN(40) = 118 : JMONN(53) = 117 : JMONN(66) = 119
        JMONN(41) = 148 : JMONN(54) = 147 : JMONN(67) = 149
        JMONN(42) = 178 : JMONN(55) = 177 : JMONN(68) = 179
        JMONN(43) = 207 : JMONN(56) = 206 : JMONN(69) = 208
        JMONN(44) = 237 : JMONN(57) = 236 : JMONN(70) = 238
        JMONN(45) = 266 : JMONN(58) = 265 : JMONN(71) = 267
        JMONN(46) = 296 : JMONN(59) = 295 : JMONN(72) = 297
        JMONN(47) = 325 : JMONN(60) = 324 : JMONN(73) = 326
        JMONN(48) = 355 : JMONN(61) = 354 : JMONN(74) = 356
        JMONN(49) = 384 : JMONN(62) = 383 : JMONN(75) = 385

        ' Clearing first keeps rows from a previous, longer year off the forms.
        If COMPUTED = 0 Then CLEARPRESENT() Else CLEARCOMPUTED()

        PPC = 6939.689621913 ' number days in golden cycle
        ' SDRF serves as the start of cycle GC = 302 and Jewish year GY = 5720; the loops below
        ' step from it by whole cycles of PPC days.
        SDRF = 2436843.79239969
        MOLADOTH = SDRF
        X = 0
        C = 0
        ' Going forward, pass C tests whether JSD is at least C + 1 cycles past SDRF. While it is,
        ' MOLADOTH moves there and GC and GY advance, 19 years per cycle; the first failed test
        ' stops the loop. Example: JSD = SDRF + 10000 passes one cycle (6939.69) and fails two
        ' (13879.38), leaving GC = 303 and GY = 5739.
        If JSD >= SDRF Then
            GY = 5720
            GC = 302
            ' XX is rebuilt from PPC on each pass, so it always equals (C + 1) × PPC.
            Do While X = 0
                XX = PPC
                If C > 0 Then
                    For I = 1 To C
                        XX = XX + PPC
                    Next I
                End If
                If JSD >= SDRF + XX Then MOLADOTH = SDRF + XX : GC = 302 + (C + 1) : GY = 5720 + (C + 1) * 19 : X = 0 Else X = 1
                C = C + 1
            Loop
        Else
            ' Going back, the loop stops at the first C + 1 cycles that bring SDRF - XX to or
            ' below JSD, so MOLADOTH never ends up past JSD.
            C = 0
            X = 0
            Do While X = 0
                XX = PPC
                If C > 0 Then
                    For I = 1 To C
                        XX = XX + PPC
                    Next I
                End If
                If JSD >= SDRF - XX Then MOLADOTH = SDRF - XX : GC = 302 - (C + 1) : GY = 5720 - (C + 1) * 19 : X = 1 Else X = 0
                C = C + 1
            Loop
        End If

        ' PGOLDEN becomes the last cycle year whose mean new moon is on or before JSD, and CRHM
        ' becomes that new moon. ROSHY, the Jewish year number, is set only when JSD lies past the
        ' cycle start.
        PGOLDEN = 1
        CRHM = MOLADOTH
        If JSD > MOLADOTH Then
            For I = 1 To 19
                If JSD >= MOLADOTH + NYJ(I) + NLJ(I) Then
                    PGOLDEN = I
                    CRHM = MOLADOTH + NYJ(I) + NLJ(I)
                End If
            Next I
            ROSHY = GY + PGOLDEN - 1
        End If
        ' MOLADOTH is moved from the cycle start to this year's mean new moon. The next-year step
        ' below and NEWMOON(1) both read it that way.
        MOLADOTH = CRHM
        ' FINDDAY supplies the mean new moon's weekday in DA for DEHIOTH, and GOLDEN names the
        ' cycle year whose LJY and PLY entries it reads.
        XSD = Int(CRHM) + 0.5
        FINDDAY()
        DA = D
        CRH = CRHM
        NRHM = CRHM
        GOLDEN = PGOLDEN
        DEHIOTH() ' adjust CRH for postponements
        ' CRHM is now this year's Rosh Hashanah after postponement. Slot 1 gets its day, offset
        ' and Gregorian date here; its weekday and Jewish date are refilled once the month table
        ' exists.
        CRHM = CRH
        XSD = Int(CRHM) + 0.5
        FINDDAY()
        DA = D
        HOLYRD(1) = Int(XSD) - RDATE
        If HOLYRD(1) < 0 Then HOLYRDSTR(1) = Format(HOLYRD(1), "0000000") Else HOLYRDSTR(1) = Format(HOLYRD(1), "+0000000")
        HOLYJD(1) = Int(XSD)
        HOLYGD(1) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(1) = WD(DA)
        ' Next year's mean new moon is this year's plus the table difference between cycle years
        ' PGOLDEN and PGOLDEN + 1. For year 19 this reads entry 20, which is why the tables run
        ' one past the cycle.
        NMOLADOTH = MOLADOTH + NYJ(PGOLDEN + 1) - NYJ(PGOLDEN) + NLJ(PGOLDEN + 1) - NLJ(PGOLDEN)
        'nrhm = newmoon rosh hashannah mean next year
        NRHM = NMOLADOTH
        XSD = Int(NRHM) + 0.5
        FINDDAY()
        DA = D
        CRH = NRHM
        ' DEHIOTH runs again for the next year with GOLDEN = PGOLDEN + 1, which is 20 after year
        ' 19 and matches year 1 through the tables. The result, NRHM, fills slot 19.
        NGOLDEN = PGOLDEN + 1
        GOLDEN = NGOLDEN
        DEHIOTH()
        NRHM = CRH
        XSD = Int(NRHM) + 0.5
        FINDDAY()
        DA = D
        HOLYJD(19) = Int(XSD)
        HOLYRD(19) = Int(XSD) - RDATE
        If HOLYRD(19) < 0 Then HOLYRDSTR(19) = Format(HOLYRD(19), "0000000") Else HOLYRDSTR(19) = Format(HOLYRD(19), "+0000000")
        HOLYGD(19) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(19) = WD(DA)
        ' FRF is NRHM's offset from RDATE and FRFJD its day number as text.
        FRF = Int(NRHM - RDATE)
        FRFJD = Str(Int(NRHM))
        XSD = Int(NRHM) + 0.5
        FINDDAY()
        DA = D
        ' YLEN is the number of whole days between the two postponed Rosh Hashanah dates. LN is
        ' JSD's day within this year, counting from 1. GOLDEN is put back to this year's value
        ' after the next-year run. A year longer than 355 days has 13 months.
        YLEN = Int(NRHM) - Int(CRHM)
        LN = Int(JSD) - Int(CRHM) + 1
        GOLDEN = PGOLDEN

        If YLEN > 355 Then
            NUMMONTHS = 13
        Else
            NUMMONTHS = 12
        End If

        If COMPUTED = 1 Then x4 = YLEN
        'ylen is size of year
        BB = 1
        EE = 1
        ' BB and EE pick the JMONN block for the year length. A length outside the six listed
        ' keeps BB = 1 and EE = 1, which is the 354-day layout. Example: 384 days selects entries
        ' 37 to 49.
        Select Case YLEN
            Case 353
                BB = 13 : EE = 24
            Case 354
                BB = 1 : EE = 12
            Case 355
                BB = 25 : EE = 36
            Case 383
                BB = 50 : EE = 62
            Case 384
                BB = 37 : EE = 49
            Case 385
                BB = 63 : EE = 75
        End Select

        ' FINDDAY reuses BB and EE, so the block bounds are kept in BBX and EEX for the month loop
        ' and for Passover below.
        BBX = BB 'bbx = 1=12 13-24 25-36
        EEX = EE

        If COMPUTED = 1 Then DA = D
        If BBX > 63 Or EEX > 75 Then
            RESPONSE = MsgBox("An error has occurred in computing Jewish year length!")
        End If
        'get jewish month names, dates and day of week
        JMONNAME(1) = JMON(1)
        JEWDATE(1) = JMON(1) & " 1, " & Format(ROSHY, "0000")
        JMONLEN(1) = 30

        JMONJD(1) = Int(CRHM)
        JMONRD(1) = Int(CRHM) - RDATE

        If JMONRD(1) < 0 Then JMONRDSTR(1) = Format(JMONRD(1), "0000000") Else JMONRDSTR(1) = Format(JMONRD(1), "+0000000")
        XSD = JMONJD(1) + 0.5
        FINDDAY()
        DA = D
        JMONDAY(1) = WD(DA)

        JMONGREG(1) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")

        For I = 2 To NUMMONTHS
            C = I + BBX - 1
            JMONJD(I) = JMONJD(1) + JMONN(C - 1)
            JMONRD(I) = JMONRD(1) + JMONN(C - 1)
            If JMONRD(I) < 0 Then JMONRDSTR(I) = Format(JMONRD(I), "0000000") Else JMONRDSTR(I) = Format(JMONRD(I), "+0000000")
            XSD = JMONJD(I) + 0.5
            FINDDAY()
            DA = D
            JMONLEN(I - 1) = JMONRD(I) - JMONRD(I - 1)
            If I = NUMMONTHS Then JMONLEN(I) = 29

            JMONDAY(I) = WD(DA)
            JMONGREG(I) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
            ' 13-month years take names from the right-hand column, JMON(I + 12). JEWDATE is each
            ' month's "1, year" text with ROSHY as the year.
            If NUMMONTHS = 12 Then JMONNAME(I) = JMON(I) Else JMONNAME(I) = JMON(I + 12)
            JEWDATE(I) = JMONNAME(I) & " 1, " & Format(ROSHY, "0000")

            JMONJD(I) = Int(JMONJD(I))
        Next I

        ' The last month is named Ellul, and the slot after it names next year's Tishri, starting
        ' 29 days after Ellul 1. JCALSUB treats that slot as the boundary past which a day belongs
        ' to year ROSHY + 1.
        JMONNAME(NUMMONTHS) = "06 Ellul"
        JMONNAME(NUMMONTHS + 1) = "07 Tishri "
        JMONJD(NUMMONTHS + 1) = JMONJD(NUMMONTHS) + YLEN
        JMONJD(NUMMONTHS + 1) = JMONJD(NUMMONTHS) + 29
        UPDATEMONTHS()
        NLN = LN + 1

        ' P is Nisan 15. Nisan is month 7 of a 12-month year and month 8 of a 13-month year, so
        ' its offset is block entry BBX + 5 or BBX + 6; 14 days are added to that. Example: a
        ' 354-day year gives JMONN(6) = 177, so P = CRHM + 191.
        If NUMMONTHS = 13 Then X = BBX + 6 Else X = BBX + 5
        P = CRHM + JMONN(X) + 14

        XSD = Int(P) + 0.5
        FINDDAY()
        DA = D
        HOLYJD(10) = Int(XSD)
        HOLYRD(10) = Int(XSD) - RDATE
        If HOLYRD(10) < 0 Then HOLYRDSTR(10) = Format(HOLYRD(10), "0000000") Else HOLYRDSTR(10) = Format(HOLYRD(10), "+0000000")
        HOLYGD(10) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(10) = WD(DA)
        JCALSUB()
        HOLYJEWD(10) = JEWMON
        ' Slot 9 is the day before slot 10, Nisan 14.
        XSD = Int(P) - 1 + 0.5
        FINDDAY()
        DA = D
        HOLYJD(9) = Int(XSD)
        HOLYRD(9) = Int(XSD) - RDATE
        If HOLYRD(9) < 0 Then HOLYRDSTR(9) = Format(HOLYRD(9), "0000000") Else HOLYRDSTR(9) = Format(HOLYRD(9), "+0000000")
        HOLYGD(9) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(9) = WD(DA)
        JCALSUB()
        HOLYJEWD(9) = JEWMON

        ' Adding 7 - DA to Nisan 14 reaches the next Sunday, strictly after it. A Wednesday (DA =
        ' 3) moves 4 days, and a Sunday moves 7.
        XSD = Int(XSD) + 7 + 0.5 - DA
        FINDDAY()
        DA = D
        HOLYJD(11) = Int(XSD)
        HOLYRD(11) = Int(XSD) - RDATE
        If HOLYRD(11) < 0 Then HOLYRDSTR(11) = Format(HOLYRD(11), "0000000") Else HOLYRDSTR(11) = Format(HOLYRD(11), "+0000000")
        HOLYGD(11) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(11) = WD(DA)
        JCALSUB()
        HOLYJEWD(11) = JEWMON

        ' Slot 16 is counted from the Sunday in slot 11.
        XSD = Int(XSD) + 49 + 0.5
        FINDDAY()
        DA = D
        HOLYJD(16) = Int(XSD)
        HOLYRD(16) = Int(XSD) - RDATE
        If HOLYRD(16) < 0 Then HOLYRDSTR(16) = Format(HOLYRD(16), "0000000") Else HOLYRDSTR(16) = Format(HOLYRD(16), "+0000000")
        HOLYGD(16) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(16) = WD(DA)
        JCALSUB()
        HOLYJEWD(16) = JEWMON

        ' Slot 8 is Nisan 1, 14 days before Nisan 15.
        XSD = Int(P) - 14 + 0.5
        FINDDAY()
        DA = D
        HOLYJD(8) = Int(XSD)
        HOLYRD(8) = Int(XSD) - RDATE
        If HOLYRD(8) < 0 Then HOLYRDSTR(8) = Format(HOLYRD(8), "0000000") Else HOLYRDSTR(8) = Format(HOLYRD(8), "+0000000")
        HOLYGD(8) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(8) = WD(DA)
        JCALSUB()
        HOLYJEWD(8) = JEWMON
        XSD = Int(P) + 0.5 + 50 'add 50 days to get shavouth date
        FINDDAY()
        DA = D
        HOLYJD(15) = Int(XSD)
        HOLYRD(15) = Int(XSD) - RDATE
        If HOLYRD(15) < 0 Then HOLYRDSTR(15) = Format(HOLYRD(15), "0000000") Else HOLYRDSTR(15) = Format(HOLYRD(15), "+0000000")
        HOLYGD(15) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(15) = WD(DA)
        JCALSUB()
        HOLYJEWD(15) = JEWMON

        ' Slots 2 and 3 are Tishri 10 and Tishri 15, 9 and 14 days after Rosh Hashanah.
        XSD = Int(CRHM) + 9 + 0.5
        FINDDAY()
        DA = D
        HOLYJD(2) = Int(XSD)
        HOLYRD(2) = Int(XSD) - RDATE
        If HOLYRD(2) < 0 Then HOLYRDSTR(2) = Format(HOLYRD(2), "0000000") Else HOLYRDSTR(2) = Format(HOLYRD(2), "+0000000")
        HOLYGD(2) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(2) = WD(DA)
        JCALSUB()
        HOLYJEWD(2) = JEWMON


        XSD = Int(CRHM) + 14 + 0.5
        FINDDAY()
        DA = D
        HOLYJD(3) = Int(XSD)
        HOLYRD(3) = Int(XSD) - RDATE
        If HOLYRD(3) < 0 Then HOLYRDSTR(3) = Format(HOLYRD(3), "0000000") Else HOLYRDSTR(3) = Format(HOLYRD(3), "+0000000")
        HOLYGD(3) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(3) = WD(DA)
        JCALSUB()
        HOLYJEWD(3) = JEWMON

        ' Kislev 25 is 83 days after Tishri 1 when Kislev starts at offset 59. It is one day later
        ' in the 355- and 385-day layouts, where Heshvan has 30 days.
        Q = CRHM + 83
        If YLEN = 355 Or YLEN = 385 Then Q = Q + 1
        XSD = Int(Q) + 0.5
        FINDDAY()
        DA = D
        HOLYJD(4) = Int(XSD)
        HOLYRD(4) = Int(XSD) - RDATE
        If HOLYRD(4) < 0 Then HOLYRDSTR(4) = Format(HOLYRD(4), "0000000") Else HOLYRDSTR(4) = Format(HOLYRD(4), "+0000000")
        HOLYGD(4) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(4) = WD(DA)
        JCALSUB()
        HOLYJEWD(4) = JEWMON

        ' Ab 9 is 302 days after Tishri 1 in a 353-day year. The additions follow Ab's start in
        ' each block; for 384 days, JMONN(47) = 325 plus 8 gives 333 = 302 + 30 + 1.
        Q = CRHM + 302
        If YLEN = 354 Then Q = Q + 1
        If YLEN = 355 Then Q = Q + 2
        If YLEN > 355 Then Q = Q + 30
        If YLEN = 384 Then Q = Q + 1
        If YLEN = 385 Then Q = Q + 2

        XSD = Int(Q) + 0.5
        FINDDAY()
        DA = D
        HOLYJD(18) = Int(XSD)
        HOLYRD(18) = Int(XSD) - RDATE
        If HOLYRD(18) < 0 Then HOLYRDSTR(18) = Format(HOLYRD(18), "0000000") Else HOLYRDSTR(18) = Format(HOLYRD(18), "+0000000")
        HOLYGD(18) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(18) = WD(DA)
        JCALSUB()
        HOLYJEWD(18) = JEWMON

        XSD = Int(JSD) - JD + 1 + 0.5  'back up to jan. 1, jd+1 to include jd 1
        FINDDAY()
        DA = D
        HOLYJD(6) = Int(XSD)
        ' If this Jewish year began after that January 1, slot 6 uses January 1 of YY + 1 instead,
        ' 365 + LY days later. YYY records which year was taken so EASTERC computes Easter for the
        ' same year. Either way, slot 6 ends up as the January 1 inside this Jewish year.
        YYY = YY
        If HOLYJD(1) > HOLYJD(6) Then
            YYY = YY + 1
            XSD = Int(JSD) - JD + 1 + 0.5 + 365 + LY
            FINDDAY()
            DA = D
            HOLYJD(6) = Int(XSD)
        End If

        HOLYRD(6) = Int(XSD) - RDATE
        If HOLYRD(6) < 0 Then HOLYRDSTR(6) = Format(HOLYRD(6), "0000000") Else HOLYRDSTR(6) = Format(HOLYRD(6), "+0000000")
        HOLYGD(6) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(6) = WD(DA)
        JCALSUB()
        HOLYJEWD(6) = JEWMON

        XSD = Int(XSD) - 7 + 0.5   'back up 7 days from new years
        FINDDAY()
        DA = D
        HOLYJD(5) = Int(XSD)
        HOLYRD(5) = Int(XSD) - RDATE
        If HOLYRD(5) < 0 Then HOLYRDSTR(5) = Format(HOLYRD(5), "0000000") Else HOLYRDSTR(5) = Format(HOLYRD(5), "+0000000")
        HOLYGD(5) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(5) = WD(DA)
        JCALSUB()
        HOLYJEWD(5) = JEWMON
        ' XSD still holds slot 5 here, and 140 days after December 25 is May 14 in a common year.
        ' LY adds the leap day, but LY belongs to YY, which may not be the year reached. The loop
        ' below therefore pulls a day of 15 back, and the next check pushes a day of 13 forward,
        ' so the date settles on day 14.
        XSD = Int(XSD) + 140 + LY + 0.5
        FINDDAY()
        DA = D
        Do Until DJ <= 14
            XSD = Int(XSD) - 1 + 0.5
            FINDDAY()
            DA = D
        Loop
        If DJ = 13 Then XSD = XSD + 1 : FINDDAY() : DA = D

        HOLYJD(14) = Int(XSD)
        HOLYRD(14) = Int(XSD) - RDATE
        If HOLYRD(14) < 0 Then HOLYRDSTR(14) = Format(HOLYRD(14), "0000000") Else HOLYRDSTR(14) = Format(HOLYRD(14), "+0000000")
        HOLYGD(14) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(14) = WD(DA)
        JCALSUB()
        HOLYJEWD(14) = JEWMON

        ' Iyar is month 8 of a 12-month year and month 9 of a 13-month year; slot 13 is its fifth
        ' day.
        If NUMMONTHS = 13 Then XSD = JMONJD(9) Else XSD = JMONJD(8)
        XSD = Int(XSD) + 4 + 0.5
        FINDDAY()
        DA = D
        HOLYJD(13) = Int(XSD)
        HOLYRD(13) = Int(XSD) - RDATE
        If HOLYRD(13) < 0 Then HOLYRDSTR(13) = Format(HOLYRD(13), "0000000") Else HOLYRDSTR(13) = Format(HOLYRD(13), "+0000000")
        HOLYGD(13) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(13) = WD(DA)
        JCALSUB()
        HOLYJEWD(13) = JEWMON

        ' Purim, slot 7, is day 14 of month 6 (Adar) or, in a 13-month year, of month 7 (Adar II).
        If NUMMONTHS = 13 Then XSD = JMONJD(7) Else XSD = JMONJD(6)
        XSD = Int(XSD) + 13 + 0.5
        FINDDAY()
        DA = D
        HOLYJD(7) = Int(XSD)
        HOLYRD(7) = Int(XSD) - RDATE
        If HOLYRD(7) < 0 Then HOLYRDSTR(7) = Format(HOLYRD(7), "0000000") Else HOLYRDSTR(7) = Format(HOLYRD(7), "+0000000")
        HOLYGD(7) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        HOLYWD(7) = WD(DA)
        JCALSUB()
        HOLYJEWD(7) = JEWMON
        ' EASTERC has to come after the HOLYJD(6) and YYY set above and after the finished month
        ' table.
        EASTERC()

        XSD = Int(JSD) + 0.5
        ' TODAYJD keeps the + 0.5, so the labels show it as a half day number. TODAYJEWISHN takes
        ' JCALSUB's next-day text.
        TODAYJD = Int(JSD) + 0.5
        If Int(XSD) - RDATE < 0 Then TODAYRD = Format((Int(XSD) - RDATE), "0000000") Else TODAYRD = Format((Int(XSD) - RDATE), "+0000000")
        XSD = Int(JSD) + 0.5
        FINDDAY()
        DA = D
        TODAYGREG = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        TODAYDAY = WD(DA)
        JCALSUB()
        TODAYJEWISH = JEWMON
        TODAYJEWISHN = JEWMONZ
        JDSET = 1
        ' Slots 1 and 19 get their weekday and Jewish date only now. JCALSUB needs JMONJD, which
        ' was still empty when those slots were first placed.
        XSD = Int(CRHM) + 0.5
        FINDDAY()
        DA = D
        HOLYWD(1) = WD(DA)
        JCALSUB()
        HOLYJEWD(1) = JEWMON

        XSD = Int(NRHM) + 0.5
        FINDDAY()
        DA = D
        HOLYWD(19) = WD(DA)
        JCALSUB()
        HOLYJEWD(19) = JEWMON

        ' NEWMOON(1) is this year's mean new moon before postponement. Its fraction of a day
        ' becomes hours, minutes and seconds. For example, 0.53125 × 24 = 12.75 gives 12 h, 0.75 ×
        ' 60 = 45 min and 0 s, shown as "12:45:00.000".
        NEWMOON(1) = MOLADOTH
        NMT1 = MOLADOTH - Int(MOLADOTH)
        NMT2 = NMT1 * 24
        NMT3 = Int(NMT2)
        NMT4 = NMT2 - NMT3
        NMT5 = NMT4 * 60
        NMT6 = Int(NMT5)
        NMT7 = NMT5 - NMT6
        NMT8 = NMT7 * 60
        NMT(1) = Format(NMT3, "00") & ":" & Format(NMT6, "00") & ":" & Format(NMT8, "00.000")
        XSD = Int(MOLADOTH) + 0.5
        FINDDAY()
        DA = D
        NMWD(1) = WD(DA)
        NMGREG(1) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
        JCALSUB()
        NMJCAL(1) = JEWMON

        ' Each further new moon adds one LUNARMONTH, and one is made per month of the year.
        For I = 2 To NUMMONTHS
            NEWMOON(I) = NEWMOON(I - 1) + LUNARMONTH
            NMT1 = NEWMOON(I) - Int(NEWMOON(I))
            NMT2 = NMT1 * 24
            NMT3 = Int(NMT2)
            NMT4 = NMT2 - NMT3
            NMT5 = NMT4 * 60
            NMT6 = Int(NMT5)
            NMT7 = NMT5 - NMT6
            NMT8 = NMT7 * 60
            NMT(I) = Format(NMT3, "00") & ":" & Format(NMT6, "00") & ":" & Format(NMT8, "00.000")
            XSD = Int(NEWMOON(I)) + 0.5
            FINDDAY()
            DA = D
            NMWD(I) = WD(DA)
            NMGREG(I) = Format(MJ, "00") & "/" & Format(DJ, "00") & "/" & Format(YJ, "+0000")
            JCALSUB()
            NMJCAL(I) = JEWMON
        Next I
        UPDATEHOLY()
        UPDATEMONTHS()
        UPDATENEWMOON()

        ' The today labels follow the same mode split as the Update routines: frmcurrentj in
        ' present mode, frmcompjcal in computed mode.
        If COMPUTED = 0 Then

            frmcurrentj.lbljul.Text = TODAYJD
            frmcurrentj.lblgreg.Text = TODAYGREG
            frmcurrentj.lbljew.Text = TODAYJEWISH
            frmcurrentj.lblref.Text = TODAYRD

        Else

            frmcompjcal.lbljul.Text = TODAYJD
            frmcompjcal.lblgreg.Text = TODAYGREG
            frmcompjcal.lbljew.Text = TODAYJEWISH
            frmcompjcal.lblref.Text = TODAYRD
        End If
    End Sub

    ''' <summary>
    ''' Turns the day number in XSD into Jewish date text JEWMON, of the form "NN Month DD, YYYY",
    ''' using the month starts that JCALENDAR built for the current year. IMON walks down from the
    ''' slot after the last month until it finds a start at or before the day. Landing on that slot
    ''' means Tishri of year ROSHY + 1. Example: a day 10 days after JMONJD(3) reads as JMONNAME(3),
    ''' day 11, year ROSHY.
    ''' </summary>
    Public Sub JCALSUB()
        JEWMON = ""
        IMON = NUMMONTHS + 1
        IMONZ = IMON
        XSDN = XSD + 1 'xsdn = next day
        ' A day before JMONJD(1) walks down to index 0, which this module never fills.
        Do Until Int(XSD) >= Int(JMONJD(IMON)) Or IMON <= 0
            IMON = IMON - 1
        Loop

        ' The next-day search repeats the walk for XSDN, one day later, only in present mode.
        ' JEWMONZ keeps its old text in computed mode.
        If COMPUTED = 0 Then
            Do Until Int(XSDN) >= Int(JMONJD(IMONZ)) Or IMONZ <= 0
                IMONZ = IMONZ - 1
            Loop
        End If

        ' The day of the month is the difference of whole day numbers plus one, shown with two
        ' digits.
        If IMON = NUMMONTHS + 1 Then
            JEWYEAR = ROSHY + 1
            JEWMON = "07 Tishri " & Format((Int(XSD) - Int(JMONJD(IMON)) + 1), "00") & _
            ", " & Format(JEWYEAR, "0000")
        Else
            JEWYEAR = ROSHY
            JEWMON = JMONNAME(IMON) & " " & Format((Int(XSD) - Int(JMONJD(IMON)) + 1), "00") & ", " & Format(JEWYEAR, "0000")
        End If

        If COMPUTED = 0 Then
            If IMONZ = NUMMONTHS + 1 Then
                JEWYEARZ = ROSHY + 1
                JEWMONZ = "07 Tishri " & Format((Int(XSDN) - Int(JMONJD(IMONZ)) + 1), "00") & _
                ", " & Format(JEWYEARZ, "0000")
            Else
                JEWYEARZ = ROSHY
                JEWMONZ = JMONNAME(IMONZ) & " " & Format((Int(XSDN) - Int(JMONJD(IMONZ)) + 1), "00") & ", " & Format(JEWYEARZ, "0000")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turns RYY, RMM and RSD into the day number SD. January and February are handled as months 13
    ''' and 14 of the year before. Dates past the switch point tested below get the Gregorian
    ''' correction SB, and earlier ones get none. Example: RYY = 2000, RMM = 1, RSD = 1 give YS =
    ''' 1999, MS = 13, SA = 19 and SB = -13. SD is then 730134 + 428 + 1 + 1720994.5 - 13 =
    ''' 2451544.5.
    ''' </summary>
    Public Sub JULIANDATE()
        'NOTE:  Year runs from March 1 - Feb 29

        If RMM > 2 Then YS = RYY : MS = RMM
        If RMM = 1 Or RMM = 2 Then
            YS = RYY - 1
            MS = RMM + 12
        End If

        ' DDR keeps the day rounded to hundredths, so a fractional RSD carries a time of day into
        ' SD.
        DDR = Int(RSD * 100 + 0.5) / 100 'ddr = decimal value
        XXD = Int(RSD) 'xxd = interger value
        'SB = 2-A+INT(A/4))
        'SA = INTEGRAL PART OF c
        'SB = ADJUSTMENT PART
        'DDR = day(s) and decimal part of day
        If RYY > 1582 Or RYY = 1582 And RMM > 10 Or RYY = 1582 And RMM = 10 And DDR > 14 Then
            SA = Int(YS / 100)
            SB = 2 - SA + Int(SA / 4)
        Else
            SA = 0
            SB = 0
        End If
        ' Years below 0 take 0.75 off before Int, which rounds toward negative infinity.
        If YS >= 0 Then
            SD = Int(365.25 * YS) + Int(30.6001 * (MS + 1)) + DDR + 1720994.5 + SB
        Else
            SD = Int(365.25 * YS - 0.75) + Int(30.6001 * (MS + 1)) + DDR + 1720994.5 + SB
        End If
    End Sub
    ''' <summary>
    ''' Fills the About list box with these lines.
    ''' </summary>
    Public Sub LOADABOUT()
        INFO(0) = ""
        INFO(1) = "Cyrezo 5.0  <><"
        INFO(2) = " "
        INFO(3) = "          The Julian Date calendar is a series of continuous days since Jan. 1, 4713 B.C."
        INFO(4) = "      It is used by observatories and NASA for plotting courses of planets, spacecraft,"
        INFO(5) = "      etc.  The Julian Date Calendar assigns successive days to each rotation of the"
        INFO(6) = "      earth on its axis."
        INFO(7) = ""
        INFO(8) = "      The Gregorian Calendar which assigns months, days, and years is a modification"
        INFO(9) = "      to the old Julian Calendar which did the same.  By decree of Pope Gregory XIII"
        INFO(10) = "     in 1582 A.D., Thursday, Oct. 4, 1582 A.D. {Julian day -- 2299159} "
        INFO(11) = "     was followed by Friday, Oct. 15, 1582 A.D. {Julian day -- 2299160}"
        INFO(12) = "     to re-align the calendar to the vernal {spring} equinox.  This change was"
        INFO(13) = "     not adopted by England or the colonies until 1752 A.D. but is used here."
        INFO(14) = ""
        INFO(15) = "     This program accurately computes Julian dates, Jewish Calendar dates,"
        INFO(16) = "     Holy Days, and Gregorian dates for any date past, present, or future with"
        INFO(17) = "     following exceptions:"
        INFO(18) = "       It is not accurate before Jan. 1, 1 A.D. due to the multiplicity of"
        INFO(19) = "         calendars and unknowns about their constructions prior to that date."
        INFO(20) = "       The calculations for Easter are not valid before 325 A.D. when the date was"
        INFO(21) = "         was officially set nor for Christmas before 336 A.D. when its date was set."
        INFO(22) = ""
        INFO(23) = "     The Jewish calendar calculations were privately made by the Sanhedrin during"
        INFO(24) = "     the years of the second temple.  Those calculations were first publicly"
        INFO(25) = "     released by Hillel II in the fourth century A.D.  A number of changes were"
        INFO(26) = "     made by the Sanhedrin after the crucifixion of Jesus which in the opinion"
        INFO(27) = "     of this author were deliberate attempts to draw attention away from"
        INFO(28) = "     Jesus' fulfillment of the holy days."
        INFO(29) = ""
        INFO(30) = "     All Jewish calendar dates are based on Jerusalem time."
        INFO(31) = ""
        INFO(32) = "     This program was originally written in BASIC in the late 1980's and re-written in"
        INFO(33) = "     Quick BASIC in 1993.  In January, 2007 it was re-written in Visual BASIC 5.0, in"
        INFO(34) = "     2012 it was re-written in Visual BASIC 2010 to be compatible with Windows 7 & 10."
        INFO(35) = ""
        INFO(36) = "     Greenwich, England has been the home of Greenwich Mean Time (GMT) since 1884."
        INFO(37) = "     GMT is sometimes called Greenwich Meridian Time because it is measured from the"
        INFO(38) = "     Greenwich Meridian Line at the Royal Observatory in Greenwich, England.  Greenwich "
        INFO(39) = "     is the place from where all time zones are measured -- Longitude Zero degrees."
        INFO(40) = "     Longitude Zero is sometimes referred to as Zulu {for zero} time zone."
        INFO(41) = ""
        INFO(42) = "     New moon times are based on Jewish calculations which use an average time"
        INFO(43) = "     for lunar months.  In reality the moon speeds up when closer to the earth"
        INFO(44) = "     and slows down when further from the earth.  This causes the new moon times"
        INFO(45) = "     to vary from actual observatory times.  I hope to eventually show both the "
        INFO(46) = "     the observatory calculations and the Jewish together as time permits."
        INFO(47) = ""
        INFO(48) = "     The first time you run the program, you will be told that no 'Default File Exists'"
        INFO(49) = "     Click on the 'Set Defaults' button and click on 'Save Changes' to create a default file."
        INFO(50) = ""
        INFO(51) = "     -- Updated February, 2019 -- Display issue resolved and GOLDEN YEAR added to display."
        INFO(52) = ""
        INFO(53) = "     Questions concerning this program may be addressed to:"
        INFO(54) = ""
        INFO(55) = "     Dale Hartwell"
        INFO(56) = ""
        INFO(57) = "     Email:  dale@jdcalendar.example"
        INFO(58) = "     For more information go to:   http://www.jdcalendar.example"
        INFO(59) = ""

        ' The list is cleared before INFO(0) to INFO(59) are added, so repeated calls do not pile
        ' up duplicate lines.
        frmabout.List1.Items.Clear()
        For I = 0 To 59
            frmabout.List1.Items.Add(INFO(I))
        Next I

    End Sub
    ''' <summary>
    ''' Fills RULES with the help text and loads entries 0 to 53 into the rules list box, clearing
    ''' it first so a reload shows each line once.
    ''' </summary>
    Public Sub LOADRULES()

        RULES(0) = ""
        RULES(1) = "     Rules for construction of the Modern Jewish calendar:"
        RULES(2) = "           [As given in  The Comprehensive Hebrew Calendar, by  Arthur Spier (1981)]"
        RULES(3) = ""
        RULES(4) = "          {Note: The Jewish day begins at 6:00 p.m., not 12:00 a.m. as on the Gregorian calendar.} "
        RULES(5) = "     Tishri will always begin in September or October. "
        RULES(6) = "     Nisan will always begin in March or April."
        RULES(7) = "     Tishri 1 must occur on the new moon {which must be calculated to the nearest minute based on"
        RULES(8) = "     Jerusalem time} with the following exceptions: "
        RULES(9) = "           When it occurs on a Sunday, Wednesday, or Friday, it is postponed to the following day. "
        RULES(10) = "           When the new moon occurs at noon or later Tishri is postponed to the next day (and to the "
        RULES(11) = "                following day if this would cause it to land on Sunday, Wednesday, or Friday). "
        RULES(12) = "           When it occurs on a common year succeeding a leap year, and after 9 a.m. it is postponed to"
        RULES(13) = "                the following day. "
        RULES(14) = "     Based on the above rules, Rosh Hashanah will actually not fall on the true new moon but will "
        RULES(15) = "     be postponed to the following day more than 60% of the time! "
        RULES(16) = ""
        RULES(17) = "     The Jewish calendar follows the 'Golden Cycle' based on the 19 year solar cycle. {The "
        RULES(18) = "     'Golden Cycle' is the number of years it takes for the lunar months to re-align with the solar "
        RULES(19) = "     years -- 19 solar years equals approximately 235 lunar months -- 6939.689621913 days} The "
        RULES(20) = "     following years in the cycle are 'leap' years: 3, 6, 8, 11, 14, 17, and 19th years. These years "
        RULES(21) = "     have thirteen months. The thirteenth month is call ADAR II on the Jewish calendar. Common"
        RULES(22) = "     years may have 353 days, 354 days, or 355 days. Leap years have 383 days, 384 days, or 385 "
        RULES(23) = "     days. To determine the length of the year, you must calculate when the next Rosh Hoshanah "
        RULES(24) = "     New Moon will occur, determine if Rosh Hoshanah must be postponed due to the above rules, "
        RULES(25) = "     and you must know whether it is a leap year or not. Then based on these rules, the months of "
        RULES(26) = "     Heshvan, Kislev, and Adar are adjusted to fulfill the requirements as follows: "
        RULES(27) = ""
        RULES(28) = "     Length of regular year: "
        RULES(29) = "        353 days -- 12 months, alternately having 30 and 29 days, except Kislev has 29 days "
        RULES(30) = "                    instead of 30 days "
        RULES(31) = "        354 days -- 12 months, alternately having 30 and 29 days"
        RULES(32) = "        355 days -- 12 months, alternately having 30 and 29 days, except Heshvan, with 30 "
        RULES(33) = "                    days instead of 29 "
        RULES(34) = ""
        RULES(35) = "     Length of leap year: "
        RULES(36) = "        383 days -- 12 months, alternately having 30 and 29 days, except Kislev has 29 "
        RULES(37) = "                    days instead of 30 days, with 1 additional month, Adar I will have 30 days "
        RULES(38) = "        384 days -- 12 months, alternately having 30 and 29 days, with 1 additional month, "
        RULES(39) = "                    Adar I will have 30 days"
        RULES(40) = "        385 days -- 12 months, alternately having 30 and 29 days, except Heshvan with "
        RULES(41) = "                    30 days instead of 29 days, and one additional month, Adar I will have 30 days"
        RULES(42) = ""
        RULES(43) = "     Rosh Hashanah, Tishri 1, 5757, {Sept. 14, 1996} is the beginning of the 19th year in the leap "
        RULES(44) = "     year cycle and is therefore a leap year. To determine whether a year is a leap year, divide the "
        RULES(45) = "     year by 19; the remainder is the year in the cycle. {The year 5757 divided by 19 yields 303 with a "
        RULES(46) = "     remainder of 0 which means it is the 19th year in the cycle.} "
        RULES(47) = ""
        RULES(48) = "     The exact New Moon is computed from observatory data which yields approximately 29.530594135"
        RULES(49) = "     days from New Moon to New Moon. {29 days 12 hr 44 min 3 1/3 sec} [Note: this Jewish calculaton"
        RULES(50) = "     is about 1.5 sec more than modern day observatory calculations.]   The exact rules for calendar"
        RULES(51) = "     construction are given in Arthur Spier's book: The Comprehensive Hebrew Calendar,"
        RULES(52) = "     Feldheim Publishers, 1981, New York and Jerusalem" & ChrW(160) & " [ISBN# 0-87306-288-4]. "
        RULES(53) = ""

        frmRules.List1.Items.Clear()
        For I = 0 To 53
            frmRules.List1.Items.Add(RULES(I))
        Next I

    End Sub
    ''' <summary>
    ''' Reads DEFAULTS.TXT from the current directory: first the time zone, then 20 values for
    ''' PRINTYN(0) to PRINTYN(19), in the order SAVEDEFAULTS writes them. It mirrors the values onto
    ''' frmdefaults. Any error while opening or reading jumps to the handler. The handler sets the
    ''' time zone to -6 and every flag to 1, then shows a message. CheckState takes the stored
    ''' integers directly, so 1 shows as checked and 0 as unchecked.
    ''' </summary>
    Public Sub READDEFAULTS()
        Dim READFILE As String
        READFILE = "DEFAULTS.TXT"

        On Error GoTo 9999
        For I = 0 To 19
            PRINTYN(I) = 1
        Next I
        FileOpen(1, READFILE, OpenMode.Input)
        ' Input reads the values in order. A missing or unreadable value raises an error, which
        ' goes to the handler instead of leaving a partial load.
        Input(1, TIMEZONE)
        For I = 0 To 19
            Input(1, PRINTYN(I))
        Next I

        FileClose()

        frmdefaults.txttime.Text = TIMEZONE

        ' HOLYD(0) labels the blank-line checkbox; entries 1 to 19 repeat JCALENDAR's names.
        HOLYD(0) = "Print a blank line between years."
        HOLYD(1) = "Rosh Hashanah Present (Trumpets)"
        HOLYD(2) = "Yom Kippur (Atonement)"
        HOLYD(3) = "Succoth (Tabernacles)"
        HOLYD(4) = "Hanukah (Kislev 25)*"
        HOLYD(5) = "Christmas (Dec. 25)+"
        HOLYD(6) = "New Years (Jan. 1)+"
        HOLYD(7) = "Purim (Adar 14 or Adar2 14 [Feast of Lots])*"
        HOLYD(8) = "Nisan 1 (Nisan 1)+"
        HOLYD(9) = "Biblical Passover (Nisan 14)"
        HOLYD(10) = "Pesa (Jewish Passover - Nisan 15)*"
        HOLYD(11) = "Easter (Biblical-1st Sunday after Passover)"
        HOLYD(12) = "Easter (Modern)+"
        HOLYD(13) = "Israel's Anniv. Jewish (Iyar 5)*"
        HOLYD(14) = "Israel's Anniv. Gregorian (May 14)+"
        HOLYD(15) = "Shavouth (50 days from Jewish Passover)*"
        HOLYD(16) = "Biblical Pentecost (49 days from Biblical Easter)"
        HOLYD(17) = "Pentecost (49 days from Modern Easter)+"
        HOLYD(18) = "Ab 9 (Destruction of Temples)*"
        HOLYD(19) = "Rosh Hashanah Next"

        frmdefaults.CheckBox1.CheckState = PRINTYN(0)
        frmdefaults.CheckBox2.CheckState = PRINTYN(1)
        frmdefaults.CheckBox3.CheckState = PRINTYN(2)
        frmdefaults.CheckBox4.CheckState = PRINTYN(3)
        frmdefaults.CheckBox5.CheckState = PRINTYN(4)
        frmdefaults.CheckBox6.CheckState = PRINTYN(5)
        frmdefaults.CheckBox7.CheckState = PRINTYN(6)
        frmdefaults.CheckBox8.CheckState = PRINTYN(7)
        frmdefaults.CheckBox9.CheckState = PRINTYN(8)
        frmdefaults.CheckBox10.CheckState = PRINTYN(9)
        frmdefaults.CheckBox11.CheckState = PRINTYN(10)
        frmdefaults.CheckBox12.CheckState = PRINTYN(11)
        frmdefaults.CheckBox13.CheckState = PRINTYN(12)
        frmdefaults.CheckBox14.CheckState = PRINTYN(13)
        frmdefaults.CheckBox15.CheckState = PRINTYN(14)
        frmdefaults.CheckBox16.CheckState = PRINTYN(15)
        frmdefaults.CheckBox17.CheckState = PRINTYN(16)
        frmdefaults.CheckBox18.CheckState = PRINTYN(17)
        frmdefaults.CheckBox19.CheckState = PRINTYN(18)
        frmdefaults.CheckBox20.CheckState = PRINTYN(19)
        frmdefaults.txttime.Text = TIMEZONE
        Exit Sub

9999:
        ' FileClose with no argument closes every file opened through FileOpen, including one the
        ' failed read left open.
        FileClose()
        TIMEZONE = -6
        For I = 0 To 19
            PRINTYN(I) = 1
        Next I

        frmdefaults.CheckBox1.CheckState = PRINTYN(0)
        frmdefaults.CheckBox2.CheckState = PRINTYN(1)
        frmdefaults.CheckBox3.CheckState = PRINTYN(2)
        frmdefaults.CheckBox4.CheckState = PRINTYN(3)
        frmdefaults.CheckBox5.CheckState = PRINTYN(4)
        frmdefaults.CheckBox6.CheckState = PRINTYN(5)
        frmdefaults.CheckBox7.CheckState = PRINTYN(6)
        frmdefaults.CheckBox8.CheckState = PRINTYN(7)
        frmdefaults.CheckBox9.CheckState = PRINTYN(8)
        frmdefaults.CheckBox10.CheckState = PRINTYN(9)
        frmdefaults.CheckBox11.CheckState = PRINTYN(10)
        frmdefaults.CheckBox12.CheckState = PRINTYN(11)
        frmdefaults.CheckBox13.CheckState = PRINTYN(12)
        frmdefaults.CheckBox14.CheckState = PRINTYN(13)
        frmdefaults.CheckBox15.CheckState = PRINTYN(14)
        frmdefaults.CheckBox16.CheckState = PRINTYN(15)
        frmdefaults.CheckBox17.CheckState = PRINTYN(16)
        frmdefaults.CheckBox18.CheckState = PRINTYN(17)
        frmdefaults.CheckBox19.CheckState = PRINTYN(18)
        frmdefaults.CheckBox20.CheckState = PRINTYN(19)

        HOLYD(0) = "Print a blank line between years."
        HOLYD(1) = "Rosh Hashanah Present (Trumpets)"
        HOLYD(2) = "Yom Kippur (Atonement)"
        HOLYD(3) = "Succoth (Tabernacles)"
        HOLYD(4) = "Hanukah (Kislev 25)"
        HOLYD(5) = "Christmas (Dec. 25)+"
        HOLYD(6) = "New Years (Jan. 1)+"
        HOLYD(7) = "Purim (Adar 14 or Adar2 14 [Feast of Lots])"
        HOLYD(8) = "Nisan 1 (Nisan 1)+"
        HOLYD(9) = "Biblical Passover (Nisan 14)"
        HOLYD(10) = "Pesa (Jewish Passover - Nisan 15)*"
        HOLYD(11) = "Easter (Biblical-1st Sunday after Passover)"
        HOLYD(12) = "Easter (Modern)+"
        HOLYD(13) = "Israel's Anniv. Jewish (Iyar 5)*"
        HOLYD(14) = "Israel's Anniv. Gregorian (May 14)+"
        HOLYD(15) = "Shavouth (50 days from Jewish Passover)*"
        HOLYD(16) = "Biblical Pentecost (49 days from Biblical Easter)"
        HOLYD(17) = "Pentecost (49 days from Modern Easter)+"
        HOLYD(18) = "Ab 9 (Destruction of Temples)*"
        HOLYD(19) = "Rosh Hashanah Next"

        B = "Time zone file not found! Time zone defaults to -6 [Central Standard Time]"
        RESPONSE = MsgBox(B)

    End Sub
    ''' <summary>
    ''' Copies the form's time zone and 20 checkbox states into TIMEZONE and PRINTYN. It writes them
    ''' one per line to DEFAULTS.TXT in the order READDEFAULTS reads them, then calls BEGIN to
    ''' rebuild the present-date results. A non-numeric time zone text makes the conversion to
    ''' Integer throw, since this routine sets no error handler.
    ''' </summary>
    Public Sub SAVEDEFAULTS()

        Dim WRITEFILE As String
        Dim REPLY
        WRITEFILE = "DEFAULTS.TXT"

        TIMEZONE = frmdefaults.txttime.Text
        PRINTYN(0) = frmdefaults.CheckBox1.CheckState
        PRINTYN(1) = frmdefaults.CheckBox2.CheckState
        PRINTYN(2) = frmdefaults.CheckBox3.CheckState
        PRINTYN(3) = frmdefaults.CheckBox4.CheckState
        PRINTYN(4) = frmdefaults.CheckBox5.CheckState
        PRINTYN(5) = frmdefaults.CheckBox6.CheckState
        PRINTYN(6) = frmdefaults.CheckBox7.CheckState
        PRINTYN(7) = frmdefaults.CheckBox8.CheckState
        PRINTYN(8) = frmdefaults.CheckBox9.CheckState
        PRINTYN(9) = frmdefaults.CheckBox10.CheckState
        PRINTYN(10) = frmdefaults.CheckBox11.CheckState
        PRINTYN(11) = frmdefaults.CheckBox12.CheckState
        PRINTYN(12) = frmdefaults.CheckBox13.CheckState
        PRINTYN(13) = frmdefaults.CheckBox14.CheckState
        PRINTYN(14) = frmdefaults.CheckBox15.CheckState
        PRINTYN(15) = frmdefaults.CheckBox16.CheckState
        PRINTYN(16) = frmdefaults.CheckBox17.CheckState
        PRINTYN(17) = frmdefaults.CheckBox18.CheckState
        PRINTYN(18) = frmdefaults.CheckBox19.CheckState
        PRINTYN(19) = frmdefaults.CheckBox20.CheckState

        FileOpen(1, WRITEFILE, OpenMode.Output)
        ' The first line is the time zone, followed by the 20 flags with the blank-line flag
        ' first.
        PrintLine(1, TIMEZONE)
        For I = 0 To 19
            PrintLine(1, PRINTYN(I))
        Next I
        PrintLine(1, "")
        FileClose()

        ' The main form's time zone label is refreshed before BEGIN recomputes the present date.
        frmmain.lbltimezone.Text = TIMEZONE

        B = "Defaults Saved!"
        REPLY = MsgBox(B)
        BEGIN()

    End Sub


    ''' <summary>
    ''' Writes one row per holiday whose PRINTYN flag is 1 to file number 3, which must already be
    ''' open for output. TABYES = 0 lines the columns up with TAB positions; any other value
    ''' separates them with tab characters. Afterward, PRINTYN(0) = 1 adds a blank line, so blocks
    ''' from successive calls stay apart.
    ''' </summary>
    Public Sub SAVEHOLY()
        For HOLYR = 1 To 19
            If PRINTYN(HOLYR) = 1 Then
                If TABYES = 0 Then
                    ' Each TAB(n) moves the file's print position to column n before the next
                    ' item, padding the name out to column 51, the weekday to 61, and so on.
                    Print(3, HOLYD(HOLYR), TAB(51))
                    Print(3, HOLYWD(HOLYR), TAB(61))
                    Print(3, HOLYJEWD(HOLYR), TAB(82))
                    Print(3, HOLYGD(HOLYR), TAB(94))
                    Print(3, HOLYJD(HOLYR), TAB(104))
                    PrintLine(3, HOLYRDSTR(HOLYR))
                Else
                    Print(3, HOLYD(HOLYR) & Chr(9))
                    Print(3, HOLYWD(HOLYR) & Chr(9))
                    Print(3, HOLYJEWD(HOLYR) & Chr(9))
                    Print(3, HOLYGD(HOLYR) & Chr(9))
                    Print(3, HOLYJD(HOLYR) & Chr(9))
                    PrintLine(3, HOLYRDSTR(HOLYR))
                End If
            End If
        Next HOLYR
        If PRINTYN(0) = 1 Then PrintLine(3, "") 'print a blank line between years
    End Sub
    ''' <summary>
    ''' Writes one row per month of the current year to file number 4, which must already be open,
    ''' with the same TABYES choice as SAVEHOLY. It then adds a row with GC and PGOLDEN followed by
    ''' empty tab-separated cells, and two empty lines.
    ''' </summary>
    Public Sub SAVEMONTHS()

        For MONR = 1 To NUMMONTHS
            If TABYES = 0 Then
                Print(4, JMONNAME(MONR), TAB(12))
                Print(4, JMONLEN(MONR), TAB(17))
                Print(4, JMONDAY(MONR), TAB(28))
                Print(4, JEWDATE(MONR), TAB(48))
                Print(4, JMONGREG(MONR), TAB(62))
                Print(4, JMONJD(MONR), TAB(73))
                PrintLine(4, JMONRDSTR(MONR))
            Else
                Print(4, JMONNAME(MONR) & Chr(9))
                Print(4, JMONLEN(MONR) & Chr(9))
                Print(4, JMONDAY(MONR) & Chr(9))
                Print(4, JEWDATE(MONR) & Chr(9))
                Print(4, JMONGREG(MONR) & Chr(9))
                Print(4, JMONJD(MONR) & Chr(9))
                PrintLine(4, JMONRDSTR(MONR))
            End If

        Next MONR

        Print(4, "GC=" & GC & Chr(9)) : Print(4, "   PGOLDEN=" & PGOLDEN & Chr(9)) : Print(4, " " & Chr(9)) : Print(4, " " & Chr(9)) : Print(4, " " & Chr(9))
        Print(4, " " & Chr(9)) : PrintLine(4, "") : PrintLine(4, "")
    End Sub
    ''' <summary>
    ''' Writes one row per month to file number 5, which must already be open. Before the bar come
    ''' the mean new moon's weekday, Gregorian date, day number and time; after it come the month
    ''' start's day number, weekday and Gregorian date. The same GC and PGOLDEN row and two empty
    ''' lines follow.
    ''' </summary>
    Public Sub SAVENEWMOONS()
        For MONR = 1 To NUMMONTHS
            If TABYES = 0 Then
                Print(5, JMONNAME(MONR), TAB(14))
                Print(5, NMWD(MONR), TAB(26))
                Print(5, NMGREG(MONR), TAB(38))
                Print(5, NEWMOON(MONR), TAB(59))
                Print(5, NMT(MONR), TAB(75))
                Print(5, "|", TAB(77))
                Print(5, JMONJD(MONR), TAB(89))
                Print(5, JMONDAY(MONR), TAB(101))
                PrintLine(5, JMONGREG(MONR))
            Else
                Print(5, JMONNAME(MONR) & Chr(9))
                Print(5, NMWD(MONR) & Chr(9))
                Print(5, NMGREG(MONR) & Chr(9))
                Print(5, NEWMOON(MONR) & Chr(9))
                Print(5, NMT(MONR) & Chr(9))
                Print(5, "|" & Chr(9))
                Print(5, JMONJD(MONR) & Chr(9))
                Print(5, JMONDAY(MONR) & Chr(9))
                PrintLine(5, JMONGREG(MONR))
            End If
            B = B + " . "
        Next MONR
        Print(5, "GC=" & GC & Chr(9)) : Print(5, "   PGOLDEN=" & PGOLDEN & Chr(9)) : Print(5, " " & Chr(9)) : Print(5, " " & Chr(9)) : Print(5, " " & Chr(9))
        Print(5, " " & Chr(9)) : Print(5, " " & Chr(9)) : PrintLine(5, "") : PrintLine(5, "")
    End Sub
    ''' <summary>
    ''' Copies the holiday arrays and today's values to the forms. In present mode they go to
    ''' frmmain and frmdispholy, plus summary lines on frmcurrentj; in computed mode they go to
    ''' frmcomputed. Only present mode refreshes the P-prefixed copies of the leap flag, year
    ''' length, cycle and day number, so computed runs leave them as the present date set them.
    ''' Numbers assigned to Text are converted to strings implicitly.
    ''' </summary>
    Public Sub UPDATEHOLY()
        If COMPUTED = 0 Then
            frmmain.lblweekday.Text = TODAYDAY
            frmmain.lbljewish.Text = TODAYJEWISH & " C.E."
            ' When NEWDAY is non-zero, the main form shows the next day's Jewish date, which
            ' JCALSUB wrote into JEWMONZ.
            If NEWDAY <> 0 Then
                frmmain.lbljewish.Text = TODAYJEWISHN & " C.E."
            End If
            frmmain.lbltoday.Text = DT & " A.D."
            frmmain.lblstardate.Text = Str(JSD)
            ' The day of the year is shown out of 365 plus SLY.
            frmmain.lbljulian.Text = Str(JD) & " of " & Str(365 + SLY)
            frmmain.lblgy.Text = PGOLDEN
            With frmdispholy
                .lblWeekDay01.Text = HOLYWD(1) : .lblWeekDay02.Text = HOLYWD(2) : .lblWeekDay03.Text = HOLYWD(3) : .lblWeekDay04.Text = HOLYWD(4) : .lblWeekDay05.Text = HOLYWD(5) : .lblWeekDay06.Text = HOLYWD(6)
                .lblWeekDay07.Text = HOLYWD(7) : .lblWeekDay08.Text = HOLYWD(8) : .lblWeekDay09.Text = HOLYWD(9) : .lblWeekDay10.Text = HOLYWD(10) : .lblWeekDay11.Text = HOLYWD(11) : .lblWeekDay12.Text = HOLYWD(12)
                .lblWeekDay13.Text = HOLYWD(13) : .lblWeekDay14.Text = HOLYWD(14) : .lblWeekDay15.Text = HOLYWD(15) : .lblWeekDay16.Text = HOLYWD(16) : .lblWeekDay17.Text = HOLYWD(17) : .lblWeekDay18.Text = HOLYWD(18) : .lblWeekDay19.Text = HOLYWD(19)

                .lblJewD01.Text = HOLYJEWD(1) : .lblJewD02.Text = HOLYJEWD(2) : .lblJewD03.Text = HOLYJEWD(3) : .lblJewD04.Text = HOLYJEWD(4) : .lblJewD05.Text = HOLYJEWD(5) : .lblJewD06.Text = HOLYJEWD(6)
                .lblJewD07.Text = HOLYJEWD(7) : .lblJewD08.Text = HOLYJEWD(8) : .lblJewD09.Text = HOLYJEWD(9) : .lblJewD10.Text = HOLYJEWD(10) : .lblJewD11.Text = HOLYJEWD(11) : .lblJewD12.Text = HOLYJEWD(12)
                .lblJewD13.Text = HOLYJEWD(13) : .lblJewD14.Text = HOLYJEWD(14) : .lblJewD15.Text = HOLYJEWD(15) : .lblJewD16.Text = HOLYJEWD(16) : .lblJewD17.Text = HOLYJEWD(17) : .lblJewD18.Text = HOLYJEWD(18) : .lblJewD19.Text = HOLYJEWD(19)

                .lblGregD01.Text = HOLYGD(1) : .lblGregD02.Text = HOLYGD(2) : .lblGregD03.Text = HOLYGD(3) : .lblGregD04.Text = HOLYGD(4) : .lblGregD05.Text = HOLYGD(5) : .lblGregD06.Text = HOLYGD(6)
                .lblGregD07.Text = HOLYGD(7) : .lblGregD08.Text = HOLYGD(8) : .lblGregD09.Text = HOLYGD(9) : .lblGregD10.Text = HOLYGD(10) : .lblGregD11.Text = HOLYGD(11) : .lblGregD12.Text = HOLYGD(12)
                .lblGregD13.Text = HOLYGD(13) : .lblGregD14.Text = HOLYGD(14) : .lblGregD15.Text = HOLYGD(15) : .lblGregD16.Text = HOLYGD(16) : .lblGregD17.Text = HOLYGD(17) : .lblGregD18.Text = HOLYGD(18) : .lblGregD19.Text = HOLYGD(19)

                .lblJulD01.Text = HOLYJD(1) : .lblJulD02.Text = HOLYJD(2) : .lblJulD03.Text = HOLYJD(3) : .lblJulD04.Text = HOLYJD(4) : .lblJulD05.Text = HOLYJD(5) : .lblJulD06.Text = HOLYJD(6)
                .lblJulD07.Text = HOLYJD(7) : .lblJulD08.Text = HOLYJD(8) : .lblJulD09.Text = HOLYJD(9) : .lblJulD10.Text = HOLYJD(10) : .lblJulD11.Text = HOLYJD(11) : .lblJulD12.Text = HOLYJD(12)
                .lblJulD13.Text = HOLYJD(13) : .lblJulD14.Text = HOLYJD(14) : .lblJulD15.Text = HOLYJD(15) : .lblJulD16.Text = HOLYJD(16) : .lblJulD17.Text = HOLYJD(17) : .lblJulD18.Text = HOLYJD(18) : .lblJulD19.Text = HOLYJD(19)

                .lblRefD01.Text = HOLYRDSTR(1) : .lblRefD02.Text = HOLYRDSTR(2) : .lblRefD03.Text = HOLYRDSTR(3) : .lblRefD04.Text = HOLYRDSTR(4) : .lblRefD05.Text = HOLYRDSTR(5) : .lblRefD06.Text = HOLYRDSTR(6)
                .lblRefD07.Text = HOLYRDSTR(7) : .lblRefD08.Text = HOLYRDSTR(8) : .lblRefD09.Text = HOLYRDSTR(9) : .lblRefD10.Text = HOLYRDSTR(10) : .lblRefD11.Text = HOLYRDSTR(11) : .lblRefD12.Text = HOLYRDSTR(12)
                .lblRefD13.Text = HOLYRDSTR(13) : .lblRefD14.Text = HOLYRDSTR(14) : .lblRefD15.Text = HOLYRDSTR(15) : .lblRefD16.Text = HOLYRDSTR(16) : .lblRefD17.Text = HOLYRDSTR(17) : .lblRefD18.Text = HOLYRDSTR(18) : .lblRefD19.Text = HOLYRDSTR(19)

                .lbljul.Text = TODAYJD
                .lblgreg.Text = TODAYGREG
                .lbljew.Text = TODAYJEWISH
                .lblref.Text = TODAYRD

            End With

            SLY = LY 'sly = length of last year
            PYLEN = YLEN
            PGC = GC
            PGOLDEN = GOLDEN
            PLN = LN

            ' The summary lines read the copies just refreshed: day PLN of PYLEN, cycle year
            ' PGOLDEN and cycle number PGC.
            frmdispholy.lbllen.Text = "Jewish Day Number: " & Str(PLN) & " of " & Str(PYLEN) & "   Year: " & Str(PGOLDEN) & " In Golden Cycle: " & Str(PGC)
            frmdispholy.lbljul2.Text = "Julian Day Number: " & Str(JD) & " of " & Str(365 + SLY)
            frmcurrentj.lbllen.Text = "Jewish Day Number: " & Str(PLN) & " of " & Str(PYLEN) & "   Year: " & Str(PGOLDEN) & " In Golden Cycle: " & Str(PGC)
            frmmain.lblj.Text = Str(PLN) & " of " & Str(PYLEN)
            frmmain.lblreference.Text = TODAYRD
        Else 'computed date

            With frmcomputed
                .lblWeekDay01.Text = HOLYWD(1) : .lblWeekDay02.Text = HOLYWD(2) : .lblWeekDay03.Text = HOLYWD(3) : .lblWeekDay04.Text = HOLYWD(4) : .lblWeekDay05.Text = HOLYWD(5) : .lblWeekDay06.Text = HOLYWD(6)
                .lblWeekDay07.Text = HOLYWD(7) : .lblWeekDay08.Text = HOLYWD(8) : .lblWeekDay09.Text = HOLYWD(9) : .lblWeekDay10.Text = HOLYWD(10) : .lblWeekDay11.Text = HOLYWD(11) : .lblWeekDay12.Text = HOLYWD(12)
                .lblWeekDay13.Text = HOLYWD(13) : .lblWeekDay14.Text = HOLYWD(14) : .lblWeekDay15.Text = HOLYWD(15) : .lblWeekDay16.Text = HOLYWD(16) : .lblWeekDay17.Text = HOLYWD(17) : .lblWeekDay18.Text = HOLYWD(18) : .lblWeekDay19.Text = HOLYWD(19)

                .lblJewD01.Text = HOLYJEWD(1) : .lblJewD02.Text = HOLYJEWD(2) : .lblJewD03.Text = HOLYJEWD(3) : .lblJewD04.Text = HOLYJEWD(4) : .lblJewD05.Text = HOLYJEWD(5) : .lblJewD06.Text = HOLYJEWD(6)
                .lblJewD07.Text = HOLYJEWD(7) : .lblJewD08.Text = HOLYJEWD(8) : .lblJewD09.Text = HOLYJEWD(9) : .lblJewD10.Text = HOLYJEWD(10) : .lblJewD11.Text = HOLYJEWD(11) : .lblJewD12.Text = HOLYJEWD(12)
                .lblJewD13.Text = HOLYJEWD(13) : .lblJewD14.Text = HOLYJEWD(14) : .lblJewD15.Text = HOLYJEWD(15) : .lblJewD16.Text = HOLYJEWD(16) : .lblJewD17.Text = HOLYJEWD(17) : .lblJewD18.Text = HOLYJEWD(18) : .lblJewD19.Text = HOLYJEWD(19)

                .lblGregD01.Text = HOLYGD(1) : .lblGregD02.Text = HOLYGD(2) : .lblGregD03.Text = HOLYGD(3) : .lblGregD04.Text = HOLYGD(4) : .lblGregD05.Text = HOLYGD(5) : .lblGregD06.Text = HOLYGD(6)
                .lblGregD07.Text = HOLYGD(7) : .lblGregD08.Text = HOLYGD(8) : .lblGregD09.Text = HOLYGD(9) : .lblGregD10.Text = HOLYGD(10) : .lblGregD11.Text = HOLYGD(11) : .lblGregD12.Text = HOLYGD(12)
                .lblGregD13.Text = HOLYGD(13) : .lblGregD14.Text = HOLYGD(14) : .lblGregD15.Text = HOLYGD(15) : .lblGregD16.Text = HOLYGD(16) : .lblGregD17.Text = HOLYGD(17) : .lblGregD18.Text = HOLYGD(18) : .lblGregD19.Text = HOLYGD(19)

                .lblJulD01.Text = HOLYJD(1) : .lblJulD02.Text = HOLYJD(2) : .lblJulD03.Text = HOLYJD(3) : .lblJulD04.Text = HOLYJD(4) : .lblJulD05.Text = HOLYJD(5) : .lblJulD06.Text = HOLYJD(6)
                .lblJulD07.Text = HOLYJD(7) : .lblJulD08.Text = HOLYJD(8) : .lblJulD09.Text = HOLYJD(9) : .lblJulD10.Text = HOLYJD(10) : .lblJulD11.Text = HOLYJD(11) : .lblJulD12.Text = HOLYJD(12)
                .lblJulD13.Text = HOLYJD(13) : .lblJulD14.Text = HOLYJD(14) : .lblJulD15.Text = HOLYJD(15) : .lblJulD16.Text = HOLYJD(16) : .lblJulD17.Text = HOLYJD(17) : .lblJulD18.Text = HOLYJD(18) : .lblJulD19.Text = HOLYJD(19)

                .lblRefD01.Text = HOLYRDSTR(1) : .lblRefD02.Text = HOLYRDSTR(2) : .lblRefD03.Text = HOLYRDSTR(3) : .lblRefD04.Text = HOLYRDSTR(4) : .lblRefD05.Text = HOLYRDSTR(5) : .lblRefD06.Text = HOLYRDSTR(6)
                .lblRefD07.Text = HOLYRDSTR(7) : .lblRefD08.Text = HOLYRDSTR(8) : .lblRefD09.Text = HOLYRDSTR(9) : .lblRefD10.Text = HOLYRDSTR(10) : .lblRefD11.Text = HOLYRDSTR(11) : .lblRefD12.Text = HOLYRDSTR(12)
                .lblRefD13.Text = HOLYRDSTR(13) : .lblRefD14.Text = HOLYRDSTR(14) : .lblRefD15.Text = HOLYRDSTR(15) : .lblRefD16.Text = HOLYRDSTR(16) : .lblRefD17.Text = HOLYRDSTR(17) : .lblRefD18.Text = HOLYRDSTR(18) : .lblRefD19.Text = HOLYRDSTR(19)

                .lbljul.Text = TODAYJD
                .lblgreg.Text = TODAYGREG
                .lbljew.Text = TODAYJEWISH
                .lblref.Text = TODAYRD

            End With
        End If
    End Sub
    ''' <summary>
    ''' Copies the month table to frmcurrentj in present mode or frmcompjcal in computed mode. Rows
    ''' 1 to 12 are always written. Row 13's labels are shown and filled only when NUMMONTHS is 13
    ''' and are hidden otherwise, so a 12-month year shows no leftover thirteenth row.
    ''' </summary>
    Public Sub UPDATEMONTHS()
        If COMPUTED = 0 Then
            With frmcurrentj
                .lblJewM01.Text = JMONNAME(1) : .lblJewM02.Text = JMONNAME(2) : .lblJewM03.Text = JMONNAME(3) : .lblJewM04.Text = JMONNAME(4) : .lblJewM05.Text = JMONNAME(5) : .lblJewM06.Text = JMONNAME(6)
                .lblJewM07.Text = JMONNAME(7) : .lblJewM08.Text = JMONNAME(8) : .lblJewM09.Text = JMONNAME(9) : .lblJewM10.Text = JMONNAME(10) : .lblJewM11.Text = JMONNAME(11) : .lblJewM12.Text = JMONNAME(12)

                .lblNumD01.Text = JMONLEN(1) : .lblNumD02.Text = JMONLEN(2) : .lblNumD03.Text = JMONLEN(3) : .lblNumD04.Text = JMONLEN(4) : .lblNumD05.Text = JMONLEN(5) : .lblNumD06.Text = JMONLEN(6)
                .lblNumD07.Text = JMONLEN(7) : .lblNumD08.Text = JMONLEN(8) : .lblNumD09.Text = JMONLEN(9) : .lblNumD10.Text = JMONLEN(10) : .lblNumD11.Text = JMONLEN(11) : .lblNumD12.Text = JMONLEN(12)

                .lblWeekDay01.Text = JMONDAY(1) : .lblWeekDay02.Text = JMONDAY(2) : .lblWeekDay03.Text = JMONDAY(3) : .lblWeekDay04.Text = JMONDAY(4) : .lblWeekDay05.Text = JMONDAY(5) : .lblWeekDay06.Text = JMONDAY(6)
                .lblWeekDay07.Text = JMONDAY(7) : .lblWeekDay08.Text = JMONDAY(8) : .lblWeekDay09.Text = JMONDAY(9) : .lblWeekDay10.Text = JMONDAY(10) : .lblWeekDay11.Text = JMONDAY(11) : .lblWeekDay12.Text = JMONDAY(12)

                .lblJewD01.Text = JEWDATE(1) : .lblJewD02.Text = JEWDATE(2) : .lblJewD03.Text = JEWDATE(3) : .lblJewD04.Text = JEWDATE(4) : .lblJewD05.Text = JEWDATE(5) : .lblJewD06.Text = JEWDATE(6)
                .lblJewD07.Text = JEWDATE(7) : .lblJewD08.Text = JEWDATE(8) : .lblJewD09.Text = JEWDATE(9) : .lblJewD10.Text = JEWDATE(10) : .lblJewD11.Text = JEWDATE(11) : .lblJewD12.Text = JEWDATE(12)

                .lblGregD01.Text = JMONGREG(1) : .lblGregD02.Text = JMONGREG(2) : .lblGregD03.Text = JMONGREG(3) : .lblGregD04.Text = JMONGREG(4) : .lblGregD05.Text = JMONGREG(5) : .lblGregD06.Text = JMONGREG(6)
                .lblGregD07.Text = JMONGREG(7) : .lblGregD08.Text = JMONGREG(8) : .lblGregD09.Text = JMONGREG(9) : .lblGregD10.Text = JMONGREG(10) : .lblGregD11.Text = JMONGREG(11) : .lblGregD12.Text = JMONGREG(12)

                .lblJulD01.Text = JMONJD(1) : .lblJulD02.Text = JMONJD(2) : .lblJulD03.Text = JMONJD(3) : .lblJulD04.Text = JMONJD(4) : .lblJulD05.Text = JMONJD(5) : .lblJulD06.Text = JMONJD(6)
                .lblJulD07.Text = JMONJD(7) : .lblJulD08.Text = JMONJD(8) : .lblJulD09.Text = JMONJD(9) : .lblJulD10.Text = JMONJD(10) : .lblJulD11.Text = JMONJD(11) : .lblJulD12.Text = JMONJD(12)

                .lblRefD01.Text = JMONRDSTR(1) : .lblRefD02.Text = JMONRDSTR(2) : .lblRefD03.Text = JMONRDSTR(3) : .lblRefD04.Text = JMONRDSTR(4) : .lblRefD05.Text = JMONRDSTR(5) : .lblRefD06.Text = JMONRDSTR(6)
                .lblRefD07.Text = JMONRDSTR(7) : .lblRefD08.Text = JMONRDSTR(8) : .lblRefD09.Text = JMONRDSTR(9) : .lblRefD10.Text = JMONRDSTR(10) : .lblRefD11.Text = JMONRDSTR(11) : .lblRefD12.Text = JMONRDSTR(12)

                If NUMMONTHS = 13 Then
                    .lblJewM13.Show()
                    .lblNumD13.Show()
                    .lblWeekDay13.Show()
                    .lblJewD13.Show()
                    .lblGregD13.Show()
                    .lblJulD13.Show()
                    .lblRefD13.Show()

                    .lblJewM13.Text = JMONNAME(13) : .lblNumD13.Text = JMONLEN(13) : .lblWeekDay13.Text = JMONDAY(13) : .lblJewD13.Text = JEWDATE(13) : .lblGregD13.Text = JMONGREG(13) : .lblJulD13.Text = JMONJD(13) : .lblRefD13.Text = JMONRDSTR(13)
                Else

                    .lblJewM13.Hide()
                    .lblNumD13.Hide()
                    .lblWeekDay13.Hide()
                    .lblJewD13.Hide()
                    .lblGregD13.Hide()
                    .lblJulD13.Hide()
                    .lblRefD13.Hide()
                End If
                .lbljul.Text = TODAYJD
                .lblgreg.Text = TODAYGREG
                .lbljew.Text = TODAYJEWISH
                .lblref.Text = TODAYRD
            End With
        Else

            With frmcompjcal
                .lblJewM01.Text = JMONNAME(1) : .lblJewM02.Text = JMONNAME(2) : .lblJewM03.Text = JMONNAME(3) : .lblJewM04.Text = JMONNAME(4) : .lblJewM05.Text = JMONNAME(5) : .lblJewM06.Text = JMONNAME(6)
                .lblJewM07.Text = JMONNAME(7) : .lblJewM08.Text = JMONNAME(8) : .lblJewM09.Text = JMONNAME(9) : .lblJewM10.Text = JMONNAME(10) : .lblJewM11.Text = JMONNAME(11) : .lblJewM12.Text = JMONNAME(12)

                .lblNumD01.Text = JMONLEN(1) : .lblNumD02.Text = JMONLEN(2) : .lblNumD03.Text = JMONLEN(3) : .lblNumD04.Text = JMONLEN(4) : .lblNumD05.Text = JMONLEN(5) : .lblNumD06.Text = JMONLEN(6)
                .lblNumD07.Text = JMONLEN(7) : .lblNumD08.Text = JMONLEN(8) : .lblNumD09.Text = JMONLEN(9) : .lblNumD10.Text = JMONLEN(10) : .lblNumD11.Text = JMONLEN(11) : .lblNumD12.Text = JMONLEN(12)

                .lblWeekDay01.Text = JMONDAY(1) : .lblWeekDay02.Text = JMONDAY(2) : .lblWeekDay03.Text = JMONDAY(3) : .lblWeekDay04.Text = JMONDAY(4) : .lblWeekDay05.Text = JMONDAY(5) : .lblWeekDay06.Text = JMONDAY(6)
                .lblWeekDay07.Text = JMONDAY(7) : .lblWeekDay08.Text = JMONDAY(8) : .lblWeekDay09.Text = JMONDAY(9) : .lblWeekDay10.Text = JMONDAY(10) : .lblWeekDay11.Text = JMONDAY(11) : .lblWeekDay12.Text = JMONDAY(12)

                .lblJewD01.Text = JEWDATE(1) : .lblJewD02.Text = JEWDATE(2) : .lblJewD03.Text = JEWDATE(3) : .lblJewD04.Text = JEWDATE(4) : .lblJewD05.Text = JEWDATE(5) : .lblJewD06.Text = JEWDATE(6)
                .lblJewD07.Text = JEWDATE(7) : .lblJewD08.Text = JEWDATE(8) : .lblJewD09.Text = JEWDATE(9) : .lblJewD10.Text = JEWDATE(10) : .lblJewD11.Text = JEWDATE(11) : .lblJewD12.Text = JEWDATE(12)

                .lblGregD01.Text = JMONGREG(1) : .lblGregD02.Text = JMONGREG(2) : .lblGregD03.Text = JMONGREG(3) : .lblGregD04.Text = JMONGREG(4) : .lblGregD05.Text = JMONGREG(5) : .lblGregD06.Text = JMONGREG(6)
                .lblGregD07.Text = JMONGREG(7) : .lblGregD08.Text = JMONGREG(8) : .lblGregD09.Text = JMONGREG(9) : .lblGregD10.Text = JMONGREG(10) : .lblGregD11.Text = JMONGREG(11) : .lblGregD12.Text = JMONGREG(12)

                .lblJulD01.Text = JMONJD(1) : .lblJulD02.Text = JMONJD(2) : .lblJulD03.Text = JMONJD(3) : .lblJulD04.Text = JMONJD(4) : .lblJulD05.Text = JMONJD(5) : .lblJulD06.Text = JMONJD(6)
                .lblJulD07.Text = JMONJD(7) : .lblJulD08.Text = JMONJD(8) : .lblJulD09.Text = JMONJD(9) : .lblJulD10.Text = JMONJD(10) : .lblJulD11.Text = JMONJD(11) : .lblJulD12.Text = JMONJD(12)

                .lblRefD01.Text = JMONRDSTR(1) : .lblRefD02.Text = JMONRDSTR(2) : .lblRefD03.Text = JMONRDSTR(3) : .lblRefD04.Text = JMONRDSTR(4) : .lblRefD05.Text = JMONRDSTR(5) : .lblRefD06.Text = JMONRDSTR(6)
                .lblRefD07.Text = JMONRDSTR(7) : .lblRefD08.Text = JMONRDSTR(8) : .lblRefD09.Text = JMONRDSTR(9) : .lblRefD10.Text = JMONRDSTR(10) : .lblRefD11.Text = JMONRDSTR(11) : .lblRefD12.Text = JMONRDSTR(12)

                If NUMMONTHS = 13 Then
                    .lblJewM13.Show()
                    .lblNumD13.Show()
                    .lblWeekDay13.Show()
                    .lblJewD13.Show()
                    .lblGregD13.Show()
                    .lblJulD13.Show()
                    .lblRefD13.Show()

                    .lblJewM13.Text = JMONNAME(13) : .lblNumD13.Text = JMONLEN(13) : .lblWeekDay13.Text = JMONDAY(13) : .lblJewD13.Text = JEWDATE(13) : .lblGregD13.Text = JMONGREG(13) : .lblJulD13.Text = JMONJD(13) : .lblRefD13.Text = JMONRDSTR(13)
                Else
                    .lblJewM13.Hide()
                    .lblNumD13.Hide()
                    .lblWeekDay13.Hide()
                    .lblJewD13.Hide()
                    .lblGregD13.Hide()
                    .lblJulD13.Hide()
                    .lblRefD13.Hide()
                End If
                .lbljul.Text = TODAYJD
                .lblgreg.Text = TODAYGREG
                .lbljew.Text = TODAYJEWISH
                .lblref.Text = TODAYRD
            End With
        End If

    End Sub
    ''' <summary>
    ''' Copies new moon data to frmnewmoon in present mode or frmnmcomp in computed mode. Each mean
    ''' new moon (NMWD, NMGREG, NEWMOON, NMT) is paired with its month's start (JMONDAY, JMONGREG,
    ''' JMONJD). Labels named lblJewD receive JMONJD day numbers and lblJulD receive the NEWMOON
    ''' values. Row 13 is shown or hidden by NUMMONTHS, as in UPDATEMONTHS.
    ''' </summary>
    Public Sub UPDATENEWMOON()
        If COMPUTED = 0 Then
            With frmnewmoon
                .lblJewM01.Text = JMONNAME(1) : .lblJewM02.Text = JMONNAME(2) : .lblJewM03.Text = JMONNAME(3) : .lblJewM04.Text = JMONNAME(4) : .lblJewM05.Text = JMONNAME(5) : .lblJewM06.Text = JMONNAME(6)
                .lblJewM07.Text = JMONNAME(7) : .lblJewM08.Text = JMONNAME(8) : .lblJewM09.Text = JMONNAME(9) : .lblJewM10.Text = JMONNAME(10) : .lblJewM11.Text = JMONNAME(11) : .lblJewM12.Text = JMONNAME(12)


                .lblWeekDay01.Text = NMWD(1) : .lblWeekDay02.Text = NMWD(2) : .lblWeekDay03.Text = NMWD(3) : .lblWeekDay04.Text = NMWD(4) : .lblWeekDay05.Text = NMWD(5) : .lblWeekDay06.Text = NMWD(6)
                .lblWeekDay07.Text = NMWD(7) : .lblWeekDay08.Text = NMWD(8) : .lblWeekDay09.Text = NMWD(9) : .lblWeekDay10.Text = NMWD(10) : .lblWeekDay11.Text = NMWD(11) : .lblWeekDay12.Text = NMWD(12)


                .lbladwd01.Text = JMONDAY(1) : .lbladwd02.Text = JMONDAY(2) : .lbladwd03.Text = JMONDAY(3) : .lbladwd04.Text = JMONDAY(4) : .lbladwd05.Text = JMONDAY(5) : .lbladwd06.Text = JMONDAY(6)
                .lbladwd07.Text = JMONDAY(7) : .lbladwd08.Text = JMONDAY(8) : .lbladwd09.Text = JMONDAY(9) : .lbladwd10.Text = JMONDAY(10) : .lbladwd11.Text = JMONDAY(11) : .lbladwd12.Text = JMONDAY(12)

                .lbladgd01.Text = JMONGREG(1) : .lbladgd02.Text = JMONGREG(2) : .lbladgd03.Text = JMONGREG(3) : .lbladgd04.Text = JMONGREG(4) : .lbladgd05.Text = JMONGREG(5) : .lbladgd06.Text = JMONGREG(6)
                .lbladgd07.Text = JMONGREG(7) : .lbladgd08.Text = JMONGREG(8) : .lbladgd09.Text = JMONGREG(9) : .lbladgd10.Text = JMONGREG(10) : .lbladgd11.Text = JMONGREG(11) : .lbladgd12.Text = JMONGREG(12)

                .lblJewD01.Text = JMONJD(1) : .lblJewD02.Text = JMONJD(2) : .lblJewD03.Text = JMONJD(3) : .lblJewD04.Text = JMONJD(4) : .lblJewD05.Text = JMONJD(5) : .lblJewD06.Text = JMONJD(6)
                .lblJewD07.Text = JMONJD(7) : .lblJewD08.Text = JMONJD(8) : .lblJewD09.Text = JMONJD(9) : .lblJewD10.Text = JMONJD(10) : .lblJewD11.Text = JMONJD(11) : .lblJewD12.Text = JMONJD(12)

                .lblGregD01.Text = NMGREG(1) : .lblGregD02.Text = NMGREG(2) : .lblGregD03.Text = NMGREG(3) : .lblGregD04.Text = NMGREG(4) : .lblGregD05.Text = NMGREG(5) : .lblGregD06.Text = NMGREG(6)
                .lblGregD07.Text = NMGREG(7) : .lblGregD08.Text = NMGREG(8) : .lblGregD09.Text = NMGREG(9) : .lblGregD10.Text = NMGREG(10) : .lblGregD11.Text = NMGREG(11) : .lblGregD12.Text = NMGREG(12)

                .lblJulD01.Text = NEWMOON(1) : .lblJulD02.Text = NEWMOON(2) : .lblJulD03.Text = NEWMOON(3) : .lblJulD04.Text = NEWMOON(4) : .lblJulD05.Text = NEWMOON(5) : .lblJulD06.Text = NEWMOON(6)
                .lblJulD07.Text = NEWMOON(7) : .lblJulD08.Text = NEWMOON(8) : .lblJulD09.Text = NEWMOON(9) : .lblJulD10.Text = NEWMOON(10) : .lblJulD11.Text = NEWMOON(11) : .lblJulD12.Text = NEWMOON(12)

                .lblNMT01.Text = NMT(1) : .lblNMT02.Text = NMT(2) : .lblNMT03.Text = NMT(3) : .lblNMT04.Text = NMT(4) : .lblNMT05.Text = NMT(5) : .lblNMT06.Text = NMT(6)
                .lblNMT07.Text = NMT(7) : .lblNMT08.Text = NMT(8) : .lblNMT09.Text = NMT(9) : .lblNMT10.Text = NMT(10) : .lblNMT11.Text = NMT(11) : .lblNMT12.Text = NMT(12)

                If NUMMONTHS = 13 Then
                    .lblJewM13.Show() : .lblJewM13.Text = JMONNAME(13)
                    .lbladgd13.Show() : .lbladgd13.Text = JMONGREG(13)
                    .lblWeekDay13.Show() : .lblWeekDay13.Text = NMWD(13)
                    .lbladwd13.Show() : .lbladwd13.Text = JMONDAY(13)
                    .lblJewD13.Show() : .lblJewD13.Text = JMONJD(13)
                    .lblGregD13.Show() : .lblGregD13.Text = NMGREG(13)
                    .lblJulD13.Show() : .lblJulD13.Text = NEWMOON(13)
                    .lblNMT13.Show() : .lblNMT13.Text = NMT(13)
                Else
                    .lblJewM13.Hide()
                    .lblWeekDay13.Hide()
                    .lblJewD13.Hide()
                    .lblGregD13.Hide()
                    .lblJulD13.Hide()
                    .lblNMT13.Hide()
                    .lbladwd13.Hide()
                    .lbladgd13.Hide()
                End If
            End With
        Else
            With frmnmcomp
                .lblJewM01.Text = JMONNAME(1) : .lblJewM02.Text = JMONNAME(2) : .lblJewM03.Text = JMONNAME(3) : .lblJewM04.Text = JMONNAME(4) : .lblJewM05.Text = JMONNAME(5) : .lblJewM06.Text = JMONNAME(6)
                .lblJewM07.Text = JMONNAME(7) : .lblJewM08.Text = JMONNAME(8) : .lblJewM09.Text = JMONNAME(9) : .lblJewM10.Text = JMONNAME(10) : .lblJewM11.Text = JMONNAME(11) : .lblJewM12.Text = JMONNAME(12)


                .lblWeekDay01.Text = NMWD(1) : .lblWeekDay02.Text = NMWD(2) : .lblWeekDay03.Text = NMWD(3) : .lblWeekDay04.Text = NMWD(4) : .lblWeekDay05.Text = NMWD(5) : .lblWeekDay06.Text = NMWD(6)
                .lblWeekDay07.Text = NMWD(7) : .lblWeekDay08.Text = NMWD(8) : .lblWeekDay09.Text = NMWD(9) : .lblWeekDay10.Text = NMWD(10) : .lblWeekDay11.Text = NMWD(11) : .lblWeekDay12.Text = NMWD(12)


                .lbladwd01.Text = JMONDAY(1) : .lbladwd02.Text = JMONDAY(2) : .lbladwd03.Text = JMONDAY(3) : .lbladwd04.Text = JMONDAY(4) : .lbladwd05.Text = JMONDAY(5) : .lbladwd06.Text = JMONDAY(6)
                .lbladwd07.Text = JMONDAY(7) : .lbladwd08.Text = JMONDAY(8) : .lbladwd09.Text = JMONDAY(9) : .lbladwd10.Text = JMONDAY(10) : .lbladwd11.Text = JMONDAY(11) : .lbladwd12.Text = JMONDAY(12)

                .lbladgd01.Text = JMONGREG(1) : .lbladgd02.Text = JMONGREG(2) : .lbladgd03.Text = JMONGREG(3) : .lbladgd04.Text = JMONGREG(4) : .lbladgd05.Text = JMONGREG(5) : .lbladgd06.Text = JMONGREG(6)
                .lbladgd07.Text = JMONGREG(7) : .lbladgd08.Text = JMONGREG(8) : .lbladgd09.Text = JMONGREG(9) : .lbladgd10.Text = JMONGREG(10) : .lbladgd11.Text = JMONGREG(11) : .lbladgd12.Text = JMONGREG(12)

                .lblJewD01.Text = JMONJD(1) : .lblJewD02.Text = JMONJD(2) : .lblJewD03.Text = JMONJD(3) : .lblJewD04.Text = JMONJD(4) : .lblJewD05.Text = JMONJD(5) : .lblJewD06.Text = JMONJD(6)
                .lblJewD07.Text = JMONJD(7) : .lblJewD08.Text = JMONJD(8) : .lblJewD09.Text = JMONJD(9) : .lblJewD10.Text = JMONJD(10) : .lblJewD11.Text = JMONJD(11) : .lblJewD12.Text = JMONJD(12)

                .lblGregD01.Text = NMGREG(1) : .lblGregD02.Text = NMGREG(2) : .lblGregD03.Text = NMGREG(3) : .lblGregD04.Text = NMGREG(4) : .lblGregD05.Text = NMGREG(5) : .lblGregD06.Text = NMGREG(6)
                .lblGregD07.Text = NMGREG(7) : .lblGregD08.Text = NMGREG(8) : .lblGregD09.Text = NMGREG(9) : .lblGregD10.Text = NMGREG(10) : .lblGregD11.Text = NMGREG(11) : .lblGregD12.Text = NMGREG(12)

                .lblJulD01.Text = NEWMOON(1) : .lblJulD02.Text = NEWMOON(2) : .lblJulD03.Text = NEWMOON(3) : .lblJulD04.Text = NEWMOON(4) : .lblJulD05.Text = NEWMOON(5) : .lblJulD06.Text = NEWMOON(6)
                .lblJulD07.Text = NEWMOON(7) : .lblJulD08.Text = NEWMOON(8) : .lblJulD09.Text = NEWMOON(9) : .lblJulD10.Text = NEWMOON(10) : .lblJulD11.Text = NEWMOON(11) : .lblJulD12.Text = NEWMOON(12)

                .lblNMT01.Text = NMT(1) : .lblNMT02.Text = NMT(2) : .lblNMT03.Text = NMT(3) : .lblNMT04.Text = NMT(4) : .lblNMT05.Text = NMT(5) : .lblNMT06.Text = NMT(6)
                .lblNMT07.Text = NMT(7) : .lblNMT08.Text = NMT(8) : .lblNMT09.Text = NMT(9) : .lblNMT10.Text = NMT(10) : .lblNMT11.Text = NMT(11) : .lblNMT12.Text = NMT(12)

                If NUMMONTHS = 13 Then
                    .lblJewM13.Show() : .lblJewM13.Text = JMONNAME(13)
                    .lbladgd13.Show() : .lbladgd13.Text = JMONGREG(13)
                    .lblWeekDay13.Show() : .lblWeekDay13.Text = NMWD(13)
                    .lbladwd13.Show() : .lbladwd13.Text = JMONDAY(13)
                    .lblJewD13.Show() : .lblJewD13.Text = JMONJD(13)
                    .lblGregD13.Show() : .lblGregD13.Text = NMGREG(13)
                    .lblJulD13.Show() : .lblJulD13.Text = NEWMOON(13)
                    .lblNMT13.Show() : .lblNMT13.Text = NMT(13)
                Else
                    .lblJewM13.Hide()
                    .lblWeekDay13.Hide()
                    .lblJewD13.Hide()
                    .lblGregD13.Hide()
                    .lblJulD13.Hide()
                    .lblNMT13.Hide()
                    .lbladwd13.Hide()
                    .lbladgd13.Hide()
                End If

            End With

        End If
    End Sub


End Module
