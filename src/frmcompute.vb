''' <summary>
''' Reads month, day and year from the form's text boxes and runs DATESTATIC, JULIANDATE and
''' JCALENDAR in that order, passing data through module-level variables. The results are copied
''' into P-prefixed variables and written to labels on frmcomputed and frmcompjcal before
''' frmcomputed is shown.
''' </summary>
Friend Class frmcompute
	Inherits System.Windows.Forms.Form
	
    Private Sub cmdcompute_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcompute.Click
        RMM = Int(Val(txtmm.Text))
        ' Text that Val reads as 0, such as letters, fails here too, and the year gets no range
        ' check.
        If RMM < 1 Or RMM > 12 Then txtmm.Text = "ERR" : Exit Sub
        RDD = Int(Val(txtdd.Text))
        If RDD < 1 Or RDD > 31 Then txtdd.Text = "ERR" : Exit Sub
        RYY = Int(Val(txtyyyy.Text))
        ' Built from the raw text rather than the truncated numbers, so "3.5" passes as month 3
        ' but stays "3.5" here.
        RDT = txtmm.Text & "/" & txtdd.Text & "/" & txtyyyy.Text
        DT = RDT
        COMPUTED = 1
        Call DATESTATIC()
        Call JULIANDATE()
        ' Copied before JCALENDAR runs, so these keep the values present after JULIANDATE.
        JSD = SD
        SLY = LY
        Call JCALENDAR()
        PROSH = Str(YRF)
        PYSD = YSD
        PFSD = FSD
        PYLEN = YLEN
        PGC = GC
        PGOLDEN = GOLDEN
        PLN = LN
        PJD = JM
        NJD = JNM
        frmcomputed.lbllen.Text = "Jewish Day Number: " & Str(PLN) & " of " & Str(PYLEN) & "   Year: " & Str(PGOLDEN) & " In Golden Cycle: " & Str(PGC)
        ' With SLY at 1, the total shown is 366.
        frmcomputed.lbljul2.Text = "Julian Day Number: " & Str(JD) & " of " & Str(365 + SLY)
        frmcompjcal.lbllen.Text = "Jewish Day Number: " & Str(PLN) & " of " & Str(PYLEN) & "   Year: " & Str(PGOLDEN) & " In Golden Cycle: " & Str(PGC)
        frmcomputed.Show()
    End Sub
	
    Private Sub cmdquit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdquit.Click
        Me.Hide()
    End Sub
	
    Private Sub frmcompute_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        COMPUTED = 1
    End Sub
End Class
