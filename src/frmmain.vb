' Main window of the program: its buttons open other forms, and a half-second timer shows the
' local, Jerusalem and Greenwich times in 12-hour form. TIMEZONE and the flags are shared state
' that the timer reads on every tick. Load sets TIMEZONE to -6 before READDEFAULTS runs, so -6
' stands if that call leaves it unchanged.
Option Strict Off
Option Explicit On
Imports Microsoft
Friend Class frmmain
	Inherits System.Windows.Forms.Form


    Private Sub cmdabout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdabout.Click
        frmabout.Show()
    End Sub

    Private Sub cmdchgtimez_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdchgtimez.Click
        frmdefaults.Show()
    End Sub

    Private Sub cmdcompute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcompute.Click
        frmcompute.Show()
    End Sub

    Private Sub cmddisph_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmddisph.Click
        frmdispholy.Show()
    End Sub

    Private Sub cmdmulti_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdmulti.Click
        frmhdmulti.Show()
    End Sub

    Private Sub cmdquit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdquit.Click
        End
    End Sub

    Private Sub frmmain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        TIMEZONE = -6
        READDEFAULTS()
        lbltimezone.Text = TIMEZONE
        Timer1.Interval = 500
        ESC = 0
        COMPUTED = 0

        BEGIN()

    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' Jerusalem is taken as fixed UTC+2, so its offset from local time is 2 minus TIMEZONE.
        ' With -6 that is 8 hours ahead.
        JERUSALEM = 2 + (TIMEZONE * -1)
        PM = 0
        GMTIME = TIMEZONE
        TIME1 = TimeString
        ' TimeString is "HH:mm:ss", so HH1 keeps ":mm:ss" and HH2 holds the two-digit hour.
        HH1 = Microsoft.VisualBasic.Right(TIME1, 6)
        HH2 = Microsoft.VisualBasic.Left(TIME1, 2)
        If Microsoft.VisualBasic.Right(HH2, 1) = ":" Then HH2 = Microsoft.VisualBasic.Left(HH2, 2)
        HH3 = Val(HH2)
        HH4 = HH3
        ' Midnight shows as 12 A.M., hours 13 to 23 drop by 12, and noon counts as P.M.
        If HH3 = 0 Then HH4 = 12
        If HH3 > 12 Then
            HH4 = HH3 - 12
            PM = 1
        End If
        If HH3 = 12 Then PM = 1
        If PM = 1 Then HPM2 = " P.M." Else HPM2 = " A.M."
        ' NEWDAY is set from 18:00 and is never cleared here, so once set it stays for the rest of
        ' the run.
        If HH3 >= 18 Then NEWDAY = 1
        ' DISPLAYSET makes the Jewish date label be written only once.
        If NEWDAY And JDSET And DISPLAYSET = 0 Then
            lbljewish.Text = TODAYJEWISHN & " C.E."
            DISPLAYSET = 1
        End If
        HH5 = HH3 + JERUSALEM
        ' A negative hour wraps forward. With TIMEZONE +5, JERUSALEM is -3, so 01:00 gives -2,
        ' then 22, shown as 10 P.M.
        If HH5 < 0 Then HH5 = HH5 + 24
        ' With -6 at 20:00, HH5 is 28, which is A.M. and becomes 4.
        If HH5 > 23 Or HH5 < 12 Then
            JPM = " A.M."
            If HH5 > 23 Then HH5 = HH5 - 24
            If HH5 = 0 Then HH5 = 12
        Else
            JPM = " P.M."
            If HH5 > 12 Then HH5 = HH5 - 12
        End If
        ' Greenwich hour is local minus TIMEZONE. With -6, 20:00 local gives 26, wrapped to 2 A.M.;
        ' with +3, 01:00 local gives -2, wrapped to 10 P.M.
        HH6 = HH3 + (TIMEZONE * -1)
        If HH6 < 0 Then HH6 = HH6 + 24
        If HH6 > 23 Or HH6 < 12 Then
            GPM = " A.M."
            If HH6 > 23 Then HH6 = HH6 - 24
            If HH6 = 0 Then HH6 = 12
        Else
            GPM = " P.M."
            If HH6 > 12 Then HH6 = HH6 - 12
        End If
        ' Str(4) gives " 4"; after trimming and prefixing "0", Right(…, 2) yields "04", while 12
        ' gives "012", which becomes "12".
        HH7 = "0" + Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.Str(HH4))
        HH7 = Microsoft.VisualBasic.Right(HH7, 2)
        HH8 = "0" + Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.Str(HH5))
        HH8 = Microsoft.VisualBasic.Right(HH8, 2)
        HH9 = "0" + Microsoft.VisualBasic.Trim(Microsoft.VisualBasic.Str(HH6))
        HH9 = Microsoft.VisualBasic.Right(HH9, 2)
        ' Each clock joins the padded hour, the shared ":mm:ss" and its suffix, for example
        ' "08:15:30 P.M.".
        TIME2 = HH7 + HH1 + HPM2
        TIME3 = HH8 + HH1 + JPM
        TIME4 = HH9 + HH1 + GPM
        lbltime.Text = TIME2
        lbljer.Text = TIME3
        lblgmt.Text = TIME4
    End Sub


    Private Sub lbltoday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbltoday.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub cmdrules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdrules.Click
        frmRules.Show()
    End Sub

End Class
