' Writes multi-year tables of calendar data to the text file named in txtfileout, with one button
' each for months, holy days and new moons. Each handler opens its own file number, reads the
' begin and end years and may write a column header. For every year it sets the shared date
' globals to 1 January and runs DATESTATIC, JULIANDATE, JCALENDAR and a per-table save routine in
' that order. All data passes between these steps through shared module-level variables, progress
' shows on frmsave, and the file closes in Finally.
Option Strict Off
Option Explicit On

Imports System.Math

Friend Class frmhdmulti
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdclose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdclose.Click
        ' Resets the shared COMPUTED flag that Load sets to 1; Hide keeps the form instance for
        ' reuse.
        COMPUTED = 0
        Me.Hide()
    End Sub

    Private Sub cmdmonths_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdmonths.Click
        FILEOUT = txtfileout.Text
        ' Output mode replaces any existing file of that name.
        FileOpen(4, FILEOUT, OpenMode.Output)
        Try
            ' Val gives 0 for text that does not start with a number, and if the end year is below
            ' the begin year the loop runs no times, leaving only the header in the file.
            MULTIB = Val(txtbegin.Text)
            MULTIE = Val(txtend.Text)

            TABYES = txttab.Text
            ' Only a TABYES of 0 writes the header; Print with TAB moves to that column on the
            ' same line and PrintLine ends it, so the labels form aligned columns.
            If TABYES = 0 Then
                'tab version
                Print(4, "Month", TAB(12))
                Print(4, "Days", TAB(17))
                Print(4, "Weekday", TAB(28))
                Print(4, "Jewish", TAB(48))
                Print(4, "Gregorian", TAB(62))
                Print(4, "Julian", TAB(73))
                PrintLine(4, "Ref. Date")
                PrintLine(4, " ")
            End If

            frmsave.Show()
            BL = "Saving: "
            frmsave.lblsave.Text = BL

            For IC = MULTIB To MULTIE
                RMM = 1
                RDD = 1
                RYY = IC
                ' For 2024 this gives "+2024" and RDT "01/01/+2024"; year 5 gives "+0005".
                B = Format(RYY, "+0000")
                RDT = "01/01/" + B
                DT = RDT
                DATESTATIC()
                JULIANDATE()
                ' JCALENDAR and the save routine run only after JSD and SLY hold the SD and LY
                ' values left by the two calls above.
                JSD = SD
                SLY = LY
                JCALENDAR()
                SAVEMONTHS()
                ' Str puts a leading space before positive numbers, so years 2024 to 2025 show
                ' "Saving:  2024  2025 "; Refresh repaints the label while the loop keeps the UI
                ' thread busy.
                BL = BL + Str(IC) + " "
                frmsave.lblsave.Text = BL
                frmsave.Refresh()

            Next IC


        Finally
            ' The file is closed only after the last year, which is why the form warns users to wait
            ' for the SAVED message; a year that throws closes it too.
            FileClose(4)
        End Try
        ' Reached only when every year succeeded; an exception leaves Finally and skips the hide
        ' and the SAVED message.
        frmsave.Hide()
        B = "File:  " + FILEOUT + " SAVED!"
        RESPONSE = MsgBox(B)
    End Sub

    Private Sub cmdsave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsave.Click
        ' This local FILEOUT supplies the file name and message below, not the shared one the
        ' other two handlers set.
        Dim FILEOUT
        Dim PRINTER As Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
        PRINTER = New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
        FILEOUT = txtfileout.Text
        FileOpen(3, FILEOUT, OpenMode.Output)
        Try
            MULTIB = Val(txtbegin.Text)
            MULTIE = Val(txtend.Text)

            PRINTER.Orientation = 1
            PRINTER.FontSize = 8

            TABYES = txttab.Text
            If TABYES = 0 Then
                'tab version 
                Print(3, "Holy Day", TAB(51))
                Print(3, "Weekday", TAB(61))
                Print(3, "Jewish", TAB(82))
                Print(3, "Gregorian", TAB(94))
                Print(3, "Julian", TAB(104))
                PrintLine(3, "Ref. Date")
                PrintLine(3, " ")
            End If

            frmsave.Show()
            BL = "Saving: "
            frmsave.lblsave.Text = BL

            For IM = MULTIB To MULTIE
                RMM = 1
                RDD = 1
                RYY = IM
                B = Format(RYY, "+0000")
                RDT = "01/01/" + B
                DT = RDT
                DATESTATIC()
                JULIANDATE()
                JSD = SD
                SLY = LY
                JCALENDAR()
                SAVEHOLY()
                BL = BL + Str(IM) + " "
                frmsave.lblsave.Text = BL
                frmsave.Refresh()

            Next IM

        Finally
            ' File number 3 is closed even when a year throws, as numbers 4 and 5 are in the month
            ' and new-moon handlers.
            FileClose(3)
        End Try
        frmsave.Hide()
        B = "File:  " + FILEOUT + " SAVED!"
        RESPONSE = MsgBox(B)
    End Sub

    Private Sub frmhdmulti_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' TABYES starts at 0 and is shown in txttab, so headers are written unless the user
        ' changes that box.
        COMPUTED = 1
        TABYES = 0
        txttab.Text = TABYES
    End Sub


    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub cmdsavenm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsavenm.Click
        'saves actual and adjusted dates for New Moons

        FILEOUT = txtfileout.Text
        FileOpen(5, FILEOUT, OpenMode.Output)
        Try
            MULTIB = Val(txtbegin.Text)
            MULTIE = Val(txtend.Text)

            TABYES = txttab.Text
            ' The new-moon header spans two lines: the first labels the actual and adjusted
            ' groups, the second the individual columns.
            If TABYES = 0 Then
                'tab version
                Print(5, " ", TAB(22))
                Print(5, "Actual New Moon", TAB(84))
                PrintLine(5, "Adjusted Dates")
                Print(5, "Jew. Month", TAB(14))
                Print(5, "Weekday", TAB(26))
                Print(5, "Gregorian", TAB(38))
                Print(5, "Julian", TAB(57))
                Print(5, "Jerus. Time", TAB(77))
                Print(5, "Adj Julian", TAB(89))
                Print(5, "Adj WkDay", TAB(101))
                PrintLine(5, "Adj Gregorian")
                PrintLine(5, " ")
            End If

            frmsave.Show()
            BL = "Saving: "
            frmsave.lblsave.Text = BL

            For IC = MULTIB To MULTIE
                RMM = 1
                RDD = 1
                RYY = IC
                B = Format(RYY, "+0000")
                RDT = "01/01/" + B
                DT = RDT
                DATESTATIC()
                JULIANDATE()
                JSD = SD
                SLY = LY
                JCALENDAR()
                SAVENEWMOONS()
                BL = BL + Str(IC) + " "
                frmsave.lblsave.Text = BL
                frmsave.Refresh()

            Next IC


        Finally
            FileClose(5)
        End Try
        frmsave.Hide()
        B = "File:  " + FILEOUT + " SAVED!"
        RESPONSE = MsgBox(B)
    End Sub
End Class
